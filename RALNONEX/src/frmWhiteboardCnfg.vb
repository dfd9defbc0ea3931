''' <summary>
''' Lets the user pick the whiteboard layout: on load the radio buttons mirror the shared
''' WhiteboardOption, and Ok writes the choice back as WW for both sides or WF for one side; Cancel
''' closes without changing it.
''' </summary>
Public Class frmWhiteboardCnfg

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        If optBoth.Checked = True Then
            WhiteboardOption = RIEPAD.WhiteboardConfigurations.WW
        Else
            WhiteboardOption = RIEPAD.WhiteboardConfigurations.WF
        End If
        Me.Close()
    End Sub

    Private Sub frmWhiteboardCnfg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any value other than WF checks the both-sides button.
        If WhiteboardOption = RIEPAD.WhiteboardConfigurations.WF Then
            optOneSide.Checked = True
        Else
            optBoth.Checked = True
        End If
    End Sub
End Class
