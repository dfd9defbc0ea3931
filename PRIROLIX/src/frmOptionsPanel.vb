Option Explicit On

''' <summary>
''' Copies the settings of mDeclare.cPanel(0) into the option buttons and the checkbox on Load, and
''' writes them back to the same panel on OK. The handle and swing groups are shown only for door
''' panels. The OK flag, set only by btnOK_Click, decides in FormClosing whether Cancel is
''' cleared, so every other way of closing the window counts as a cancel.
''' </summary>
Public Class frmOptionsPanel
    ''' <summary>
    ''' Stays False unless OK was clicked, and is read by FormClosing.
    ''' </summary>
    Private OK As Boolean
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Sets the door information

        If mDeclare.cPanel(0).Type = cTSTPanel.PanelTypes.Door_Panel Then
            ' The handle is written only for door panels; if no handle option is checked,
            ' DoorHandle keeps its previous value.
            If optBall.Checked Then
                mDeclare.cPanel(0).DoorHandle = cTSTPanel.DoorHandles.Ball
            ElseIf optLeverDeadbolt.Checked Then
                mDeclare.cPanel(0).DoorHandle = cTSTPanel.DoorHandles.Lever_Deadbolt
            ElseIf optLeverNoLock.Checked Then
                mDeclare.cPanel(0).DoorHandle = cTSTPanel.DoorHandles.Lever_NoLock
            ElseIf optNo.Checked Then
                mDeclare.cPanel(0).DoorHandle = cTSTPanel.DoorHandles.None
            End If
        End If

        ' The swing is written for every panel type, even when its group is hidden; Left is then
        ' the designer default.
        If optRight.Checked Then
            mDeclare.cPanel(0).DoorSwingRight = True
        Else
            mDeclare.cPanel(0).DoorSwingRight = False
        End If

        ' Any choice other than Radius or Square, including None, stores N.
        If optRadius.Checked Then
            mDeclare.cPanel(0).TopTrim = cTSTPanel.TopTrims.R
        ElseIf optSquare.Checked Then
            mDeclare.cPanel(0).TopTrim = cTSTPanel.TopTrims.S
        Else
            mDeclare.cPanel(0).TopTrim = cTSTPanel.TopTrims.N
        End If

        If chkDisplayWindow.CheckState = Windows.Forms.CheckState.Checked Then     ' Always ask if options available
            mDeclare.ShowOptionWindow = True
        Else
            mDeclare.ShowOptionWindow = False
        End If

        mDeclare.typeChanged = True
        ' Must be set before Close, because Close raises FormClosing, which reads this flag.
        OK = True
        Me.Close()
    End Sub
    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Shows if the panel is a Door Panel or regular Frame
        If mDeclare.cPanel(0).Type = cTSTPanel.PanelTypes.Door_Panel Then
            ' A DoorHandle value that matches no case leaves every handle option unchecked.
            Select Case mDeclare.cPanel(0).DoorHandle
                Case PRIROLIX.cTSTPanel.DoorHandles.Ball
                    optBall.Checked = True
                Case PRIROLIX.cTSTPanel.DoorHandles.Lever_Deadbolt
                    optLeverDeadbolt.Checked = True
                Case PRIROLIX.cTSTPanel.DoorHandles.Lever_NoLock
                    optLeverNoLock.Checked = True
                Case PRIROLIX.cTSTPanel.DoorHandles.None
                    optNo.Checked = True
            End Select

            If mDeclare.cPanel(0).DoorSwingRight = True Then
                optRight.Checked = True
            Else
                optLeft.Checked = True
            End If

            ' Resizes window to fit Door items
            Me.Height = 298
            grpHandleStyle.Visible = True
            grpDoorSwing.Visible = True
        Else
            ' pnpOK is anchored to the bottom, so the smaller height moves it up under the
            ' top-trim group.
            Me.Height = 140
            grpHandleStyle.Visible = False
            grpDoorSwing.Visible = False
        End If

        If mDeclare.cPanel(0).TopTrim = PRIROLIX.cTSTPanel.TopTrims.R Then
            optRadius.Checked = True
        ElseIf mDeclare.cPanel(0).TopTrim = PRIROLIX.cTSTPanel.TopTrims.S Then
            optSquare.Checked = True
        Else
            optNone.Checked = True
        End If

        ' The stored setting overrides the designer's default of Checked.
        If mDeclare.ShowOptionWindow = False Then
            chkDisplayWindow.CheckState = Windows.Forms.CheckState.Unchecked
        Else
            chkDisplayWindow.CheckState = Windows.Forms.CheckState.Checked
        End If
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancels without any changes
        Me.Close()
    End Sub
    Private Sub frmOptionsPanel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancel, the title-bar close and any other close that does not come from OK all set
        ' Cancel to True.
        If OK Then
            Cancel = False
        Else
            Cancel = True
        End If
    End Sub
End Class
