Imports NORLENO.mDeclare

Public Class frmOptionsPanel

    ''' <summary>
    ''' Set True only by btnOK_Click, just before it closes the form; FormClosing reads it to tell a
    ''' confirmed close from any other way of closing.
    ''' </summary>
    Dim OK As Boolean

    ''' <summary>
    ''' Copies the dialog's choices into cPanel(0), sets the catalog code and display flag, marks
    ''' the type as changed, then closes. Door panels take handle and swing from pnlDoor; every
    ''' other panel type takes the frame style from grpStyle.
    ''' </summary>
    Private Sub btnOK_Click(sender As System.Object, _
                            e As System.EventArgs) _
                            Handles btnOK.Click

        ' ############################################################################
        ' # DOOR
        ' ############################################################################
        If cPanel(0).Type = cTLEPanel.PanelTypes.Door Then
            ' At most one branch runs. If no handle option is checked, DoorHandle keeps the value
            ' it already had.
            If optBall.Checked Then
                cPanel(0).DoorHandle = cTLEPanel.DoorHandles.Ball
            ElseIf optLeverDeadbolt.Checked Then
                cPanel(0).DoorHandle = cTLEPanel.DoorHandles.Lever_Deadbolt
            ElseIf optLeverNoLock.Checked Then
                cPanel(0).DoorHandle = cTLEPanel.DoorHandles.Lever_NoLock
            ElseIf optNo.Checked Then
                cPanel(0).DoorHandle = cTLEPanel.DoorHandles.None
            End If

            ' Any state other than Right, including Left, stores False.
            If optRight.Checked Then
                cPanel(0).DoorSwingRight = True
            Else
                cPanel(0).DoorSwingRight = False
            End If
            ' ############################################################################
            ' # PANEL FRAME STYLE
            ' ############################################################################
        Else
            ' Door panels never reach this block, so their frame style is left as it was.
            If optConventional.Checked Then
                cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.W
            ElseIf optUniversal.Checked Then
                cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.U
            ElseIf optElevated.Checked Then
                cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.E
            ElseIf opHighElevated.Checked Then
                cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.H
            ElseIf optFloorFlush.Checked Then
                cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.X
            ElseIf optHighFloorFlush.Checked Then
                cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y
            End If
        End If
        ' ############################################################################
        ' # TOP TRIM
        ' ############################################################################
        If optTopTrimNone.Checked Then
            ' If no trim option is checked, TopTrim keeps its old value. The Timer keeps Wood from
            ' staying checked when Express is selected.
            cPanel(0).TopTrim = cTLEPanel.PanelTopTrim.N
        ElseIf optTopTrimWood.Checked Then
            cPanel(0).TopTrim = cTLEPanel.PanelTopTrim.W
        ElseIf optTopTrimMetal.Checked Then
            cPanel(0).TopTrim = cTLEPanel.PanelTopTrim.P
        End If
        ' ############################################################################
        ' # CATALOG CODE
        ' ############################################################################
        CatalogCode = CStr(IIf(optExpress.Checked = True, "TQL", "TLE"))

        ' ############################################################################

            If chkDisplayWindow.CheckState = CheckState.Checked Then
                    ' The checkbox state is written back on every OK, so clearing it turns
                    ' ShowOptionWindow off.
                    ShowOptionWindow = True
            Else
                    ShowOptionWindow = False
            End If
            typeChanged = True
            ' This must be set before Me.Close(), because Close raises FormClosing at once and
            ' that handler reads OK.
            OK = True
            Me.Close()

    End Sub

    ''' <summary>
    ''' Stores the outcome in the shared Cancel variable: False after OK, True for Cancel, Esc or
    ''' the title-bar close. It never sets e.Cancel, so the form always closes.
    ''' </summary>
    Private Sub frmOptionsPanel_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If OK Then
            Cancel = False
        Else
            Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Loads the form from cPanel(0). It labels the frame-style tags, shows either the door
    ''' controls or the frame styles, pre-checks the stored values, limits the frame styles when
    ''' KP_30 is set, and selects the product line.
    ''' </summary>
    Private Sub frmOptions_Load(sender As System.Object, e As System.EventArgs) _
        Handles MyBase.Load
        Dim strCode As String
        Dim i As Integer
        ' The array order W, U, E, H, X, Y matches the labels' Tag values 0–5 used by KPW_Click.
        Dim lblObjects(0 To 5) As Label
        lblObjects(0) = KPW
        lblObjects(1) = KPU
        lblObjects(2) = KPE
        lblObjects(3) = KPH
        lblObjects(4) = KPX
        lblObjects(5) = KPY

        ' "T" is the fallback for Door and any type not listed below.
        strCode = "T"
        Select Case cPanel(0).Type
            Case cTLEPanel.PanelTypes.Segmented : strCode = "C"
            Case cTLEPanel.PanelTypes.Semi_Segmented : strCode = "S"
            Case cTLEPanel.PanelTypes.Standard : strCode = "T"
            Case cTLEPanel.PanelTypes.SegmentedRail : strCode = "L"
        End Select

        ' Each label shows its own control name plus the type letter. For example, KPW on a
        ' Segmented panel reads "KPWC", and on a Standard panel it reads "KPWT".
        For i = 0 To 5
            lblObjects(i).Text = lblObjects(i).Name.ToString & strCode
        Next

        ' pnlDoor and grpStyle sit in the same 364×151 area, so one is hidden and pushed back
        ' while the other is shown in front.
        If cPanel(0).Type = cTLEPanel.PanelTypes.Door Then
            pnlDoor.Visible = True
            pnlDoor.BringToFront()

            grpStyle.Visible = False
            grpStyle.SendToBack()

            ' The two conditions cover every Boolean value, so exactly one swing option ends up
            ' checked.
            If cPanel(0).DoorSwingRight Then
                optRight.Checked = True
            ElseIf Not cPanel(0).DoorSwingRight Then
                optLeft.Checked = True
            End If

            If cPanel(0).DoorHandle = cTLEPanel.DoorHandles.None Then
                optNo.Checked = True
            ElseIf cPanel(0).DoorHandle = cTLEPanel.DoorHandles.Lever_Deadbolt Then
                optLeverDeadbolt.Checked = True
            ElseIf cPanel(0).DoorHandle = cTLEPanel.DoorHandles.Lever_NoLock Then
                optLeverNoLock.Checked = True
            ElseIf cPanel(0).DoorHandle = cTLEPanel.DoorHandles.Ball Then
                optBall.Checked = True
            End If
        Else
            ' If nothing matches, the designer default optConventional stays checked.
            If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.W Then
                optConventional.Checked = True
            ElseIf cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.U Then
                optUniversal.Checked = True
            ElseIf cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.E Then
                optElevated.Checked = True
            ElseIf cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.H Then
                opHighElevated.Checked = True
            ElseIf cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.X Then
                optFloorFlush.Checked = True
            ElseIf cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Then
                optHighFloorFlush.Checked = True
            End If
        End If

        ' If nothing matches, the designer default optTopTrimNone stays checked.
        Select Case cPanel(0).TopTrim
            Case cTLEPanel.PanelTopTrim.N : optTopTrimNone.Checked = True
            Case cTLEPanel.PanelTopTrim.W : optTopTrimWood.Checked = True
            Case cTLEPanel.PanelTopTrim.P : optTopTrimMetal.Checked = True
        End Select
        
        ' With KP_30 set, only Conventional (W), Elevated (E) and Floor-Flush (X) are enabled,
        ' along with their labels. Without it, all six styles are enabled.
        If cPanel(0).KP_30 Then
            optConventional.Enabled = True
            KPW.Enabled = True

            optUniversal.Enabled = False
            KPU.Enabled = False

            optElevated.Enabled = True
            KPE.Enabled = True

            opHighElevated.Enabled = False
            KPH.Enabled = False

            optFloorFlush.Enabled = True
            KPX.Enabled = True

            optHighFloorFlush.Enabled = False
            KPY.Enabled = False
        Else
            optConventional.Enabled = True
            optUniversal.Enabled = True
            optElevated.Enabled = True
            opHighElevated.Enabled = True
            optFloorFlush.Enabled = True
            optHighFloorFlush.Enabled = True

            KPU.Enabled = True
            KPW.Enabled = True
            KPH.Enabled = True
            KPE.Enabled = True
            KPX.Enabled = True
            KPY.Enabled = True
        End If


        ' Only "TQL" selects Express. Any other code, including an empty one, selects Standard.
        If CatalogCode = "TQL" Then
            optExpress.Checked = True
        Else
            optStandard.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Closes without setting OK, so FormClosing sets Cancel to True. The same path runs for Esc,
    ''' because this button is the form's CancelButton.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, _
                                e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' One handler serves all six labels. The label's Tag, "0" to "5", picks the matching radio
    ''' button, so clicking a label acts like clicking its option. Any Tag outside that range does
    ''' nothing.
    ''' </summary>
    Private Sub KPW_Click(sender As System.Object, e As System.EventArgs) _
        Handles KPY.Click, KPX.Click, KPW.Click, KPU.Click, KPH.Click, KPE.Click
        Dim strTag As String
        strTag = CType(sender, Label).Tag.ToString
        Select Case strTag
            Case "0" : optConventional.Checked = True
            Case "1" : optUniversal.Checked = True
            Case "2" : optElevated.Checked = True
            Case "3" : opHighElevated.Checked = True
            Case "4" : optFloorFlush.Checked = True
            Case "5" : optHighFloorFlush.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Runs on every tick of the designer-enabled Timer to enforce the rule that Express cannot use
    ''' wood trim. While Express is chosen, Wood is disabled, and a checked Wood is moved to Metal.
    ''' Choosing Standard enables Wood again but does not restore it.
    ''' </summary>
    Private Sub Timer_Tick(sender As System.Object, e As System.EventArgs) Handles Timer.Tick

        If optExpress.Checked Then
            If optTopTrimWood.Checked Then
                optTopTrimWood.Checked = False
                optTopTrimMetal.Checked = True
            End If
            optTopTrimWood.Enabled = False
        Else
            optTopTrimWood.Enabled = True
        End If

    End Sub

End Class
