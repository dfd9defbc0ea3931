''' <summary>
''' Shows the stored AccessoryOption as a radio choice on load and writes the choice back only when
''' Ok is clicked, while Cancel closes without storing it.
''' </summary>
Public Class frmAccessoryCnfg
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Anything other than optBoth maps to AF, matching the load mapping.
        If optBoth.Checked = True Then
            AccessoryOption = RIEPAD.AccessoryConfigurations.AA
        Else
            AccessoryOption = RIEPAD.AccessoryConfigurations.AF
        End If
        Me.Close()
    End Sub

    Private Sub frmAccessoryCnfg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any value other than AA selects the one-side option.
        If AccessoryOption = RIEPAD.AccessoryConfigurations.AA Then
            optBoth.Checked = True
        Else
            optOneSide.Checked = True
        End If
    End Sub
End Class
