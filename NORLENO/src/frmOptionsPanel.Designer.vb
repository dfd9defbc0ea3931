<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptionsPanel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptionsPanel))
        Me.grpHandleStyle = New System.Windows.Forms.GroupBox()
        Me.optNo = New System.Windows.Forms.RadioButton()
        Me.optLeverNoLock = New System.Windows.Forms.RadioButton()
        Me.optBall = New System.Windows.Forms.RadioButton()
        Me.optLeverDeadbolt = New System.Windows.Forms.RadioButton()
        Me.grpDoorSwing = New System.Windows.Forms.GroupBox()
        Me.optLeft = New System.Windows.Forms.RadioButton()
        Me.optRight = New System.Windows.Forms.RadioButton()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.chkDisplayWindow = New System.Windows.Forms.CheckBox()
        Me.pnpOK = New System.Windows.Forms.Panel()
        Me.grpTopTrims = New System.Windows.Forms.GroupBox()
        Me.optTopTrimMetal = New System.Windows.Forms.RadioButton()
        Me.optTopTrimNone = New System.Windows.Forms.RadioButton()
        Me.optTopTrimWood = New System.Windows.Forms.RadioButton()
        Me.grpStyle = New System.Windows.Forms.GroupBox()
        Me.KPY = New System.Windows.Forms.Label()
        Me.KPX = New System.Windows.Forms.Label()
        Me.KPH = New System.Windows.Forms.Label()
        Me.KPE = New System.Windows.Forms.Label()
        Me.KPU = New System.Windows.Forms.Label()
        Me.KPW = New System.Windows.Forms.Label()
        Me.optFloorFlush = New System.Windows.Forms.RadioButton()
        Me.optHighFloorFlush = New System.Windows.Forms.RadioButton()
        Me.optElevated = New System.Windows.Forms.RadioButton()
        Me.opHighElevated = New System.Windows.Forms.RadioButton()
        Me.optConventional = New System.Windows.Forms.RadioButton()
        Me.optUniversal = New System.Windows.Forms.RadioButton()
        Me.pnlDoor = New System.Windows.Forms.Panel()
        Me.grpSystem = New System.Windows.Forms.GroupBox()
        Me.optExpress = New System.Windows.Forms.RadioButton()
        Me.optStandard = New System.Windows.Forms.RadioButton()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.grpHandleStyle.SuspendLayout()
        Me.grpDoorSwing.SuspendLayout()
        Me.pnpOK.SuspendLayout()
        Me.grpTopTrims.SuspendLayout()
        Me.grpStyle.SuspendLayout()
        Me.pnlDoor.SuspendLayout()
        Me.grpSystem.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpHandleStyle
        '
        Me.grpHandleStyle.Controls.Add(Me.optNo)
        Me.grpHandleStyle.Controls.Add(Me.optLeverNoLock)
        Me.grpHandleStyle.Controls.Add(Me.optBall)
        Me.grpHandleStyle.Controls.Add(Me.optLeverDeadbolt)
        Me.grpHandleStyle.Location = New System.Drawing.Point(8, 3)
        Me.grpHandleStyle.Name = "grpHandleStyle"
        Me.grpHandleStyle.Size = New System.Drawing.Size(171, 135)
        Me.grpHandleStyle.TabIndex = 0
        Me.grpHandleStyle.TabStop = False
        Me.grpHandleStyle.Text = "Handle Style"
        '
        'optNo
        '
        Me.optNo.AutoSize = True
        Me.optNo.Location = New System.Drawing.Point(7, 17)
        Me.optNo.Name = "optNo"
        Me.optNo.Size = New System.Drawing.Size(76, 17)
        Me.optNo.TabIndex = 3
        Me.optNo.Text = "No Handle"
        Me.optNo.UseVisualStyleBackColor = True
        '
        'optLeverNoLock
        '
        Me.optLeverNoLock.AutoSize = True
        Me.optLeverNoLock.Location = New System.Drawing.Point(7, 75)
        Me.optLeverNoLock.Name = "optLeverNoLock"
        Me.optLeverNoLock.Size = New System.Drawing.Size(127, 17)
        Me.optLeverNoLock.TabIndex = 2
        Me.optLeverNoLock.Text = "Lever Handle no lock"
        Me.optLeverNoLock.UseVisualStyleBackColor = True
        '
        'optBall
        '
        Me.optBall.AutoSize = True
        Me.optBall.Location = New System.Drawing.Point(7, 104)
        Me.optBall.Name = "optBall"
        Me.optBall.Size = New System.Drawing.Size(122, 17)
        Me.optBall.TabIndex = 0
        Me.optBall.Text = "Ball Handle w/ Lock"
        Me.optBall.UseVisualStyleBackColor = True
        Me.optBall.Visible = False
        '
        'optLeverDeadbolt
        '
        Me.optLeverDeadbolt.AutoSize = True
        Me.optLeverDeadbolt.Location = New System.Drawing.Point(7, 46)
        Me.optLeverDeadbolt.Name = "optLeverDeadbolt"
        Me.optLeverDeadbolt.Size = New System.Drawing.Size(134, 17)
        Me.optLeverDeadbolt.TabIndex = 1
        Me.optLeverDeadbolt.Text = "Lever Handle with lock"
        Me.optLeverDeadbolt.UseVisualStyleBackColor = True
        '
        'grpDoorSwing
        '
        Me.grpDoorSwing.Controls.Add(Me.optLeft)
        Me.grpDoorSwing.Controls.Add(Me.optRight)
        Me.grpDoorSwing.Location = New System.Drawing.Point(185, 3)
        Me.grpDoorSwing.Name = "grpDoorSwing"
        Me.grpDoorSwing.Size = New System.Drawing.Size(167, 135)
        Me.grpDoorSwing.TabIndex = 1
        Me.grpDoorSwing.TabStop = False
        Me.grpDoorSwing.Text = "Door Swing Direction"
        '
        'optLeft
        '
        Me.optLeft.AutoSize = True
        Me.optLeft.Checked = True
        Me.optLeft.Location = New System.Drawing.Point(9, 17)
        Me.optLeft.Name = "optLeft"
        Me.optLeft.Size = New System.Drawing.Size(75, 17)
        Me.optLeft.TabIndex = 5
        Me.optLeft.TabStop = True
        Me.optLeft.Text = "Left Swing"
        Me.optLeft.UseVisualStyleBackColor = True
        '
        'optRight
        '
        Me.optRight.AutoSize = True
        Me.optRight.Location = New System.Drawing.Point(9, 43)
        Me.optRight.Name = "optRight"
        Me.optRight.Size = New System.Drawing.Size(82, 17)
        Me.optRight.TabIndex = 4
        Me.optRight.Text = "Right Swing"
        Me.optRight.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(198, 5)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(70, 24)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(291, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(70, 24)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'chkDisplayWindow
        '
        Me.chkDisplayWindow.BackColor = System.Drawing.SystemColors.Control
        Me.chkDisplayWindow.Checked = True
        Me.chkDisplayWindow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisplayWindow.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisplayWindow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisplayWindow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDisplayWindow.Location = New System.Drawing.Point(6, 4)
        Me.chkDisplayWindow.Name = "chkDisplayWindow"
        Me.chkDisplayWindow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisplayWindow.Size = New System.Drawing.Size(161, 25)
        Me.chkDisplayWindow.TabIndex = 38
        Me.chkDisplayWindow.Text = "Always show this window"
        Me.chkDisplayWindow.UseVisualStyleBackColor = False
        '
        'pnpOK
        '
        Me.pnpOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnpOK.Controls.Add(Me.btnOK)
        Me.pnpOK.Controls.Add(Me.btnCancel)
        Me.pnpOK.Controls.Add(Me.chkDisplayWindow)
        Me.pnpOK.Location = New System.Drawing.Point(9, 281)
        Me.pnpOK.Name = "pnpOK"
        Me.pnpOK.Size = New System.Drawing.Size(364, 38)
        Me.pnpOK.TabIndex = 40
        '
        'grpTopTrims
        '
        Me.grpTopTrims.Controls.Add(Me.optTopTrimMetal)
        Me.grpTopTrims.Controls.Add(Me.optTopTrimNone)
        Me.grpTopTrims.Controls.Add(Me.optTopTrimWood)
        Me.grpTopTrims.Location = New System.Drawing.Point(9, 65)
        Me.grpTopTrims.Name = "grpTopTrims"
        Me.grpTopTrims.Size = New System.Drawing.Size(364, 49)
        Me.grpTopTrims.TabIndex = 7
        Me.grpTopTrims.TabStop = False
        Me.grpTopTrims.Text = "Top Trim"
        '
        'optTopTrimMetal
        '
        Me.optTopTrimMetal.AutoSize = True
        Me.optTopTrimMetal.Location = New System.Drawing.Point(267, 19)
        Me.optTopTrimMetal.Name = "optTopTrimMetal"
        Me.optTopTrimMetal.Size = New System.Drawing.Size(82, 17)
        Me.optTopTrimMetal.TabIndex = 8
        Me.optTopTrimMetal.Text = "Metal (KTR)"
        Me.optTopTrimMetal.UseVisualStyleBackColor = True
        '
        'optTopTrimNone
        '
        Me.optTopTrimNone.AutoSize = True
        Me.optTopTrimNone.Checked = True
        Me.optTopTrimNone.Location = New System.Drawing.Point(17, 19)
        Me.optTopTrimNone.Name = "optTopTrimNone"
        Me.optTopTrimNone.Size = New System.Drawing.Size(51, 17)
        Me.optTopTrimNone.TabIndex = 7
        Me.optTopTrimNone.TabStop = True
        Me.optTopTrimNone.Text = "None"
        Me.optTopTrimNone.UseVisualStyleBackColor = True
        '
        'optTopTrimWood
        '
        Me.optTopTrimWood.AutoSize = True
        Me.optTopTrimWood.Location = New System.Drawing.Point(121, 19)
        Me.optTopTrimWood.Name = "optTopTrimWood"
        Me.optTopTrimWood.Size = New System.Drawing.Size(93, 17)
        Me.optTopTrimWood.TabIndex = 6
        Me.optTopTrimWood.Text = "Wood (KTRD)"
        Me.optTopTrimWood.UseVisualStyleBackColor = True
        '
        'grpStyle
        '
        Me.grpStyle.Controls.Add(Me.KPY)
        Me.grpStyle.Controls.Add(Me.KPX)
        Me.grpStyle.Controls.Add(Me.KPH)
        Me.grpStyle.Controls.Add(Me.KPE)
        Me.grpStyle.Controls.Add(Me.KPU)
        Me.grpStyle.Controls.Add(Me.KPW)
        Me.grpStyle.Controls.Add(Me.optFloorFlush)
        Me.grpStyle.Controls.Add(Me.optHighFloorFlush)
        Me.grpStyle.Controls.Add(Me.optElevated)
        Me.grpStyle.Controls.Add(Me.opHighElevated)
        Me.grpStyle.Controls.Add(Me.optConventional)
        Me.grpStyle.Controls.Add(Me.optUniversal)
        Me.grpStyle.Location = New System.Drawing.Point(9, 121)
        Me.grpStyle.Name = "grpStyle"
        Me.grpStyle.Size = New System.Drawing.Size(364, 151)
        Me.grpStyle.TabIndex = 41
        Me.grpStyle.TabStop = False
        Me.grpStyle.Text = "Panel frame Style"
        '
        'KPY
        '
        Me.KPY.AutoSize = True
        Me.KPY.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.KPY.Location = New System.Drawing.Point(230, 134)
        Me.KPY.Name = "KPY"
        Me.KPY.Size = New System.Drawing.Size(28, 13)
        Me.KPY.TabIndex = 15
        Me.KPY.Tag = "5"
        Me.KPY.Text = "KPY"
        '
        'KPX
        '
        Me.KPX.AutoSize = True
        Me.KPX.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.KPX.Location = New System.Drawing.Point(195, 111)
        Me.KPX.Name = "KPX"
        Me.KPX.Size = New System.Drawing.Size(28, 13)
        Me.KPX.TabIndex = 14
        Me.KPX.Tag = "4"
        Me.KPX.Text = "KPX"
        '
        'KPH
        '
        Me.KPH.AutoSize = True
        Me.KPH.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.KPH.Location = New System.Drawing.Point(223, 88)
        Me.KPH.Name = "KPH"
        Me.KPH.Size = New System.Drawing.Size(29, 13)
        Me.KPH.TabIndex = 13
        Me.KPH.Tag = "3"
        Me.KPH.Text = "KPH"
        '
        'KPE
        '
        Me.KPE.AutoSize = True
        Me.KPE.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.KPE.Location = New System.Drawing.Point(139, 65)
        Me.KPE.Name = "KPE"
        Me.KPE.Size = New System.Drawing.Size(28, 13)
        Me.KPE.TabIndex = 12
        Me.KPE.Tag = "2"
        Me.KPE.Text = "KPE"
        '
        'KPU
        '
        Me.KPU.AutoSize = True
        Me.KPU.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.KPU.Location = New System.Drawing.Point(205, 42)
        Me.KPU.Name = "KPU"
        Me.KPU.Size = New System.Drawing.Size(29, 13)
        Me.KPU.TabIndex = 11
        Me.KPU.Tag = "1"
        Me.KPU.Text = "KPU"
        '
        'KPW
        '
        Me.KPW.AutoSize = True
        Me.KPW.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.KPW.Location = New System.Drawing.Point(205, 19)
        Me.KPW.Name = "KPW"
        Me.KPW.Size = New System.Drawing.Size(32, 13)
        Me.KPW.TabIndex = 10
        Me.KPW.Tag = "0"
        Me.KPW.Text = "KPW"
        '
        'optFloorFlush
        '
        Me.optFloorFlush.AutoSize = True
        Me.optFloorFlush.Location = New System.Drawing.Point(9, 109)
        Me.optFloorFlush.Name = "optFloorFlush"
        Me.optFloorFlush.Size = New System.Drawing.Size(194, 17)
        Me.optFloorFlush.TabIndex = 9
        Me.optFloorFlush.Text = "Floor-Flush (Cable-Way and Base) - "
        Me.optFloorFlush.UseVisualStyleBackColor = True
        '
        'optHighFloorFlush
        '
        Me.optHighFloorFlush.Location = New System.Drawing.Point(9, 132)
        Me.optHighFloorFlush.Name = "optHighFloorFlush"
        Me.optHighFloorFlush.Size = New System.Drawing.Size(248, 17)
        Me.optHighFloorFlush.TabIndex = 8
        Me.optHighFloorFlush.Text = "High-Capacity Floor-Flush (Lay-In Chanel) - "
        Me.optHighFloorFlush.UseVisualStyleBackColor = True
        '
        'optElevated
        '
        Me.optElevated.AutoSize = True
        Me.optElevated.Location = New System.Drawing.Point(9, 63)
        Me.optElevated.Name = "optElevated"
        Me.optElevated.Size = New System.Drawing.Size(137, 17)
        Me.optElevated.TabIndex = 7
        Me.optElevated.Text = "Elevated (Cable-Way) - "
        Me.optElevated.UseVisualStyleBackColor = True
        '
        'opHighElevated
        '
        Me.opHighElevated.AutoSize = True
        Me.opHighElevated.Location = New System.Drawing.Point(9, 86)
        Me.opHighElevated.Name = "opHighElevated"
        Me.opHighElevated.Size = New System.Drawing.Size(219, 17)
        Me.opHighElevated.TabIndex = 6
        Me.opHighElevated.Text = "High-Capacity Elevated (Lay-In Chanel) - "
        Me.opHighElevated.UseVisualStyleBackColor = True
        '
        'optConventional
        '
        Me.optConventional.AutoSize = True
        Me.optConventional.Checked = True
        Me.optConventional.Location = New System.Drawing.Point(9, 17)
        Me.optConventional.Name = "optConventional"
        Me.optConventional.Size = New System.Drawing.Size(205, 17)
        Me.optConventional.TabIndex = 5
        Me.optConventional.TabStop = True
        Me.optConventional.Text = "Conventional (Cable-Way and Base) - "
        Me.optConventional.UseVisualStyleBackColor = True
        '
        'optUniversal
        '
        Me.optUniversal.AutoSize = True
        Me.optUniversal.Location = New System.Drawing.Point(9, 40)
        Me.optUniversal.Name = "optUniversal"
        Me.optUniversal.Size = New System.Drawing.Size(200, 17)
        Me.optUniversal.TabIndex = 4
        Me.optUniversal.Text = "Universal (Lay-In Chanel and Base) - "
        Me.optUniversal.UseVisualStyleBackColor = True
        '
        'pnlDoor
        '
        Me.pnlDoor.Controls.Add(Me.grpDoorSwing)
        Me.pnlDoor.Controls.Add(Me.grpHandleStyle)
        Me.pnlDoor.Location = New System.Drawing.Point(9, 122)
        Me.pnlDoor.Name = "pnlDoor"
        Me.pnlDoor.Size = New System.Drawing.Size(364, 151)
        Me.pnlDoor.TabIndex = 42
        Me.pnlDoor.Visible = False
        '
        'grpSystem
        '
        Me.grpSystem.Controls.Add(Me.optExpress)
        Me.grpSystem.Controls.Add(Me.optStandard)
        Me.grpSystem.Location = New System.Drawing.Point(9, 9)
        Me.grpSystem.Name = "grpSystem"
        Me.grpSystem.Size = New System.Drawing.Size(364, 49)
        Me.grpSystem.TabIndex = 43
        Me.grpSystem.TabStop = False
        Me.grpSystem.Text = "Panel System"
        '
        'optExpress
        '
        Me.optExpress.AutoSize = True
        Me.optExpress.Location = New System.Drawing.Point(177, 19)
        Me.optExpress.Name = "optExpress"
        Me.optExpress.Size = New System.Drawing.Size(129, 17)
        Me.optExpress.TabIndex = 1
        Me.optExpress.TabStop = True
        Me.optExpress.Text = "TQL - Express System"
        Me.optExpress.UseVisualStyleBackColor = True
        '
        'optStandard
        '
        Me.optStandard.AutoSize = True
        Me.optStandard.Location = New System.Drawing.Point(17, 19)
        Me.optStandard.Name = "optStandard"
        Me.optStandard.Size = New System.Drawing.Size(134, 17)
        Me.optStandard.TabIndex = 0
        Me.optStandard.TabStop = True
        Me.optStandard.Text = "TLE - Standard System"
        Me.optStandard.UseVisualStyleBackColor = True
        '
        'Timer
        '
        Me.Timer.Enabled = True
        '
        'frmOptionsPanel
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(377, 320)
        Me.Controls.Add(Me.grpStyle)
        Me.Controls.Add(Me.grpTopTrims)
        Me.Controls.Add(Me.pnpOK)
        Me.Controls.Add(Me.pnlDoor)
        Me.Controls.Add(Me.grpSystem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptionsPanel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Panel Options"
        Me.TopMost = True
        Me.grpHandleStyle.ResumeLayout(False)
        Me.grpHandleStyle.PerformLayout()
        Me.grpDoorSwing.ResumeLayout(False)
        Me.grpDoorSwing.PerformLayout()
        Me.pnpOK.ResumeLayout(False)
        Me.grpTopTrims.ResumeLayout(False)
        Me.grpTopTrims.PerformLayout()
        Me.grpStyle.ResumeLayout(False)
        Me.grpStyle.PerformLayout()
        Me.pnlDoor.ResumeLayout(False)
        Me.grpSystem.ResumeLayout(False)
        Me.grpSystem.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpHandleStyle As System.Windows.Forms.GroupBox
    Friend WithEvents grpDoorSwing As System.Windows.Forms.GroupBox
    Friend WithEvents optNo As System.Windows.Forms.RadioButton
    Friend WithEvents optLeverNoLock As System.Windows.Forms.RadioButton
    Friend WithEvents optLeverDeadbolt As System.Windows.Forms.RadioButton
    Friend WithEvents optBall As System.Windows.Forms.RadioButton
    Friend WithEvents optLeft As System.Windows.Forms.RadioButton
    Friend WithEvents optRight As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Public WithEvents chkDisplayWindow As System.Windows.Forms.CheckBox
    Friend WithEvents pnpOK As System.Windows.Forms.Panel
    Friend WithEvents grpTopTrims As System.Windows.Forms.GroupBox
    Friend WithEvents grpStyle As System.Windows.Forms.GroupBox
    Friend WithEvents optElevated As System.Windows.Forms.RadioButton
    Friend WithEvents opHighElevated As System.Windows.Forms.RadioButton
    Friend WithEvents optConventional As System.Windows.Forms.RadioButton
    Friend WithEvents optUniversal As System.Windows.Forms.RadioButton
    Friend WithEvents optFloorFlush As System.Windows.Forms.RadioButton
    Friend WithEvents optHighFloorFlush As System.Windows.Forms.RadioButton
    Friend WithEvents pnlDoor As System.Windows.Forms.Panel
    Friend WithEvents optTopTrimNone As System.Windows.Forms.RadioButton
    Friend WithEvents optTopTrimWood As System.Windows.Forms.RadioButton
    Friend WithEvents optTopTrimMetal As System.Windows.Forms.RadioButton
    Friend WithEvents KPH As System.Windows.Forms.Label
    Friend WithEvents KPE As System.Windows.Forms.Label
    Friend WithEvents KPU As System.Windows.Forms.Label
    Friend WithEvents KPW As System.Windows.Forms.Label
    Friend WithEvents KPY As System.Windows.Forms.Label
    Friend WithEvents KPX As System.Windows.Forms.Label
    Friend WithEvents grpSystem As System.Windows.Forms.GroupBox
    Friend WithEvents optExpress As System.Windows.Forms.RadioButton
    Friend WithEvents optStandard As System.Windows.Forms.RadioButton
    Friend WithEvents Timer As System.Windows.Forms.Timer
End Class
