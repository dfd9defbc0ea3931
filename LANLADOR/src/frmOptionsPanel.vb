''' <summary>
''' Edits the first shared panel, cPanel(0), and the shared ShowOptionWindow setting. Load copies
''' the panel's handle, swing and top trim into the radio buttons, sizing the form and hiding the
''' door groups for non-door panels. OK writes the choices back, sets OK and typeChanged, then
''' closes. FormClosing turns OK into the shared Cancel flag, so any other way of closing leaves the
''' panel untouched and Cancel True.
''' </summary>
Public Class frmOptionsPanel

    ''' <summary>
    ''' Stays False unless OK is clicked; FormClosing reads it to report acceptance.
    ''' </summary>
    Dim OK As Boolean

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The handle is saved only for door panels, because the handle group is hidden for other
        ' types.
        If cPanel(0).Type = cTOSPanel.PanelTypes.Door_Panel Then
            If optBall.Checked Then
                cPanel(0).DoorHandle = cTOSPanel.DoorHandles.Ball
            ElseIf optLeverDeadbolt.Checked Then
                cPanel(0).DoorHandle = cTOSPanel.DoorHandles.Lever_Deadbolt
            ElseIf optLeverNoLock.Checked Then
                cPanel(0).DoorHandle = cTOSPanel.DoorHandles.Lever_NoLock
            ElseIf optNo.Checked Then
                cPanel(0).DoorHandle = cTOSPanel.DoorHandles.None
            End If
        End If

        If optStandard.Checked Then
            cPanel(0).TopTrim = cTOSPanel.TopTrims.T
        ElseIf optSquare.Checked Then
            cPanel(0).TopTrim = cTOSPanel.TopTrims.S
        Else
            ' Every case where neither Standard nor Square is checked saves N.
            cPanel(0).TopTrim = cTOSPanel.TopTrims.N
        End If

        ' Saved for every panel type. For a non-door panel, Load never sets the swing radios, so
        ' the designer default Left stays checked and False is saved.
        If optRight.Checked Then
            cPanel(0).DoorSwingRight = True
        Else
            cPanel(0).DoorSwingRight = False
        End If

        If chkDisplayWindow.CheckState = CheckState.Checked Then
            ShowOptionWindow = True
        Else
            ShowOptionWindow = False
        End If

        'Close window
        OK = True
        typeChanged = True
        Me.Close()

    End Sub

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If cPanel(0).Type = cTOSPanel.PanelTypes.Door_Panel Then
            Select Case cPanel(0).DoorHandle
                Case cTOSPanel.DoorHandles.Ball
                    optBall.Checked = True
                Case cTOSPanel.DoorHandles.Lever_Deadbolt
                    optLeverDeadbolt.Checked = True
                Case cTOSPanel.DoorHandles.Lever_NoLock
                    optLeverNoLock.Checked = True
                Case cTOSPanel.DoorHandles.None
                    optNo.Checked = True
            End Select

            If cPanel(0).DoorSwingRight Then
                optRight.Checked = True
            Else
                optLeft.Checked = True
            End If
            ' The door layout is 280 pixels tall; other panels shrink to 140, and the
            ' bottom-anchored OK panel moves up with the edge.
            Me.Height = 280
            grpHandleStyle.Visible = True
            grpDoorSwing.Visible = True
        Else
            Me.Height = 140
            grpHandleStyle.Visible = False
            grpDoorSwing.Visible = False
        End If

        If cPanel(0).TopTrim = cTOSPanel.TopTrims.S Then
            optSquare.Checked = True
        ElseIf cPanel(0).TopTrim = cTOSPanel.TopTrims.T Then
            optStandard.Checked = True
        Else
            ' Any trim other than S or T shows None.
            optNone.Checked = True
        End If

        If ShowOptionWindow = False Then
            chkDisplayWindow.CheckState = CheckState.Unchecked
        Else
            chkDisplayWindow.CheckState = CheckState.Checked
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmOptionsPanel_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If OK = True Then
            ' Cancel is True whenever the form closes without OK being clicked.
            Cancel = False
        Else
            Cancel = True
        End If
    End Sub
End Class
