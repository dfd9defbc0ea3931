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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptionsPanel))
        Me.optFlintwood = New System.Windows.Forms.RadioButton
        Me.optSquare = New System.Windows.Forms.RadioButton
        Me.optFundation = New System.Windows.Forms.RadioButton
        Me.btnOK = New System.Windows.Forms.Button
        Me.optNone = New System.Windows.Forms.RadioButton
        Me.pnpOK = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.chkDisplayWindow = New System.Windows.Forms.CheckBox
        Me.grpTopCap = New System.Windows.Forms.GroupBox
        Me.optStandard = New System.Windows.Forms.RadioButton
        Me.optMica = New System.Windows.Forms.RadioButton
        Me.optLeverNoLock = New System.Windows.Forms.RadioButton
        Me.optLeverDeadbolt = New System.Windows.Forms.RadioButton
        Me.grpHandleStyle = New System.Windows.Forms.GroupBox
        Me.optNo = New System.Windows.Forms.RadioButton
        Me.optBall = New System.Windows.Forms.RadioButton
        Me.optRight = New System.Windows.Forms.RadioButton
        Me.grpDoorSwing = New System.Windows.Forms.GroupBox
        Me.optLeft = New System.Windows.Forms.RadioButton
        Me.pnpOK.SuspendLayout()
        Me.grpTopCap.SuspendLayout()
        Me.grpHandleStyle.SuspendLayout()
        Me.grpDoorSwing.SuspendLayout()
        Me.SuspendLayout()
        '
        'optFlintwood
        '
        Me.optFlintwood.AutoSize = True
        Me.optFlintwood.Location = New System.Drawing.Point(403, 84)
        Me.optFlintwood.Name = "optFlintwood"
        Me.optFlintwood.Size = New System.Drawing.Size(70, 17)
        Me.optFlintwood.TabIndex = 45
        Me.optFlintwood.Text = "Flintwood"
        Me.optFlintwood.UseVisualStyleBackColor = True
        '
        'optSquare
        '
        Me.optSquare.AutoSize = True
        Me.optSquare.Location = New System.Drawing.Point(135, 19)
        Me.optSquare.Name = "optSquare"
        Me.optSquare.Size = New System.Drawing.Size(59, 17)
        Me.optSquare.TabIndex = 8
        Me.optSquare.Text = "Square"
        Me.optSquare.UseVisualStyleBackColor = True
        '
        'optFundation
        '
        Me.optFundation.AutoSize = True
        Me.optFundation.Checked = True
        Me.optFundation.Location = New System.Drawing.Point(403, 123)
        Me.optFundation.Name = "optFundation"
        Me.optFundation.Size = New System.Drawing.Size(78, 17)
        Me.optFundation.TabIndex = 44
        Me.optFundation.TabStop = True
        Me.optFundation.Text = "Foundation"
        Me.optFundation.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(192, 7)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(70, 24)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'optNone
        '
        Me.optNone.AutoSize = True
        Me.optNone.Checked = True
        Me.optNone.Location = New System.Drawing.Point(243, 19)
        Me.optNone.Name = "optNone"
        Me.optNone.Size = New System.Drawing.Size(51, 17)
        Me.optNone.TabIndex = 9
        Me.optNone.TabStop = True
        Me.optNone.Text = "None"
        Me.optNone.UseVisualStyleBackColor = True
        '
        'pnpOK
        '
        Me.pnpOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnpOK.Controls.Add(Me.btnOK)
        Me.pnpOK.Controls.Add(Me.btnCancel)
        Me.pnpOK.Controls.Add(Me.chkDisplayWindow)
        Me.pnpOK.Location = New System.Drawing.Point(12, 193)
        Me.pnpOK.Name = "pnpOK"
        Me.pnpOK.Size = New System.Drawing.Size(340, 38)
        Me.pnpOK.TabIndex = 47
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(268, 7)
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
        Me.chkDisplayWindow.Location = New System.Drawing.Point(0, 6)
        Me.chkDisplayWindow.Name = "chkDisplayWindow"
        Me.chkDisplayWindow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisplayWindow.Size = New System.Drawing.Size(161, 25)
        Me.chkDisplayWindow.TabIndex = 38
        Me.chkDisplayWindow.Text = "Always show this window"
        Me.chkDisplayWindow.UseVisualStyleBackColor = False
        '
        'grpTopCap
        '
        Me.grpTopCap.Controls.Add(Me.optNone)
        Me.grpTopCap.Controls.Add(Me.optSquare)
        Me.grpTopCap.Controls.Add(Me.optStandard)
        Me.grpTopCap.Location = New System.Drawing.Point(12, 12)
        Me.grpTopCap.Name = "grpTopCap"
        Me.grpTopCap.Size = New System.Drawing.Size(340, 47)
        Me.grpTopCap.TabIndex = 46
        Me.grpTopCap.TabStop = False
        Me.grpTopCap.Text = "Straight Top Trim"
        '
        'optStandard
        '
        Me.optStandard.AutoSize = True
        Me.optStandard.Location = New System.Drawing.Point(18, 19)
        Me.optStandard.Name = "optStandard"
        Me.optStandard.Size = New System.Drawing.Size(68, 17)
        Me.optStandard.TabIndex = 7
        Me.optStandard.Text = "Standard"
        Me.optStandard.UseVisualStyleBackColor = True
        '
        'optMica
        '
        Me.optMica.AutoSize = True
        Me.optMica.Location = New System.Drawing.Point(403, 42)
        Me.optMica.Name = "optMica"
        Me.optMica.Size = New System.Drawing.Size(48, 17)
        Me.optMica.TabIndex = 43
        Me.optMica.Text = "Mica"
        Me.optMica.UseVisualStyleBackColor = True
        '
        'optLeverNoLock
        '
        Me.optLeverNoLock.AutoSize = True
        Me.optLeverNoLock.Location = New System.Drawing.Point(19, 97)
        Me.optLeverNoLock.Name = "optLeverNoLock"
        Me.optLeverNoLock.Size = New System.Drawing.Size(139, 17)
        Me.optLeverNoLock.TabIndex = 2
        Me.optLeverNoLock.Text = "Lever Handle (No Lock)"
        Me.optLeverNoLock.UseVisualStyleBackColor = True
        '
        'optLeverDeadbolt
        '
        Me.optLeverDeadbolt.AutoSize = True
        Me.optLeverDeadbolt.Location = New System.Drawing.Point(19, 71)
        Me.optLeverDeadbolt.Name = "optLeverDeadbolt"
        Me.optLeverDeadbolt.Size = New System.Drawing.Size(151, 17)
        Me.optLeverDeadbolt.TabIndex = 1
        Me.optLeverDeadbolt.Text = "Lever Handle w/ Deadbolt"
        Me.optLeverDeadbolt.UseVisualStyleBackColor = True
        '
        'grpHandleStyle
        '
        Me.grpHandleStyle.Controls.Add(Me.optNo)
        Me.grpHandleStyle.Controls.Add(Me.optLeverNoLock)
        Me.grpHandleStyle.Controls.Add(Me.optLeverDeadbolt)
        Me.grpHandleStyle.Controls.Add(Me.optBall)
        Me.grpHandleStyle.Location = New System.Drawing.Point(11, 65)
        Me.grpHandleStyle.Name = "grpHandleStyle"
        Me.grpHandleStyle.Size = New System.Drawing.Size(181, 122)
        Me.grpHandleStyle.TabIndex = 41
        Me.grpHandleStyle.TabStop = False
        Me.grpHandleStyle.Text = "Handle Style"
        '
        'optNo
        '
        Me.optNo.AutoSize = True
        Me.optNo.Location = New System.Drawing.Point(19, 19)
        Me.optNo.Name = "optNo"
        Me.optNo.Size = New System.Drawing.Size(76, 17)
        Me.optNo.TabIndex = 3
        Me.optNo.Text = "No Handle"
        Me.optNo.UseVisualStyleBackColor = True
        '
        'optBall
        '
        Me.optBall.AutoSize = True
        Me.optBall.Location = New System.Drawing.Point(19, 45)
        Me.optBall.Name = "optBall"
        Me.optBall.Size = New System.Drawing.Size(122, 17)
        Me.optBall.TabIndex = 0
        Me.optBall.Text = "Ball Handle w/ Lock"
        Me.optBall.UseVisualStyleBackColor = True
        '
        'optRight
        '
        Me.optRight.AutoSize = True
        Me.optRight.Location = New System.Drawing.Point(19, 45)
        Me.optRight.Name = "optRight"
        Me.optRight.Size = New System.Drawing.Size(82, 17)
        Me.optRight.TabIndex = 4
        Me.optRight.Text = "Right Swing"
        Me.optRight.UseVisualStyleBackColor = True
        '
        'grpDoorSwing
        '
        Me.grpDoorSwing.Controls.Add(Me.optLeft)
        Me.grpDoorSwing.Controls.Add(Me.optRight)
        Me.grpDoorSwing.Location = New System.Drawing.Point(213, 65)
        Me.grpDoorSwing.Name = "grpDoorSwing"
        Me.grpDoorSwing.Size = New System.Drawing.Size(137, 122)
        Me.grpDoorSwing.TabIndex = 42
        Me.grpDoorSwing.TabStop = False
        Me.grpDoorSwing.Text = "Door Swing Direction"
        '
        'optLeft
        '
        Me.optLeft.AutoSize = True
        Me.optLeft.Checked = True
        Me.optLeft.Location = New System.Drawing.Point(19, 19)
        Me.optLeft.Name = "optLeft"
        Me.optLeft.Size = New System.Drawing.Size(75, 17)
        Me.optLeft.TabIndex = 5
        Me.optLeft.TabStop = True
        Me.optLeft.Text = "Left Swing"
        Me.optLeft.UseVisualStyleBackColor = True
        '
        'frmOptionsPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(361, 233)
        Me.Controls.Add(Me.optFlintwood)
        Me.Controls.Add(Me.optFundation)
        Me.Controls.Add(Me.pnpOK)
        Me.Controls.Add(Me.grpTopCap)
        Me.Controls.Add(Me.optMica)
        Me.Controls.Add(Me.grpHandleStyle)
        Me.Controls.Add(Me.grpDoorSwing)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptionsPanel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Panel Options"
        Me.TopMost = True
        Me.pnpOK.ResumeLayout(False)
        Me.grpTopCap.ResumeLayout(False)
        Me.grpTopCap.PerformLayout()
        Me.grpHandleStyle.ResumeLayout(False)
        Me.grpHandleStyle.PerformLayout()
        Me.grpDoorSwing.ResumeLayout(False)
        Me.grpDoorSwing.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents optFlintwood As System.Windows.Forms.RadioButton
    Friend WithEvents optSquare As System.Windows.Forms.RadioButton
    Friend WithEvents optFundation As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents optNone As System.Windows.Forms.RadioButton
    Friend WithEvents pnpOK As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Public WithEvents chkDisplayWindow As System.Windows.Forms.CheckBox
    Friend WithEvents grpTopCap As System.Windows.Forms.GroupBox
    Friend WithEvents optStandard As System.Windows.Forms.RadioButton
    Friend WithEvents optMica As System.Windows.Forms.RadioButton
    Friend WithEvents optLeverNoLock As System.Windows.Forms.RadioButton
    Friend WithEvents optLeverDeadbolt As System.Windows.Forms.RadioButton
    Friend WithEvents grpHandleStyle As System.Windows.Forms.GroupBox
    Friend WithEvents optNo As System.Windows.Forms.RadioButton
    Friend WithEvents optBall As System.Windows.Forms.RadioButton
    Friend WithEvents optRight As System.Windows.Forms.RadioButton
    Friend WithEvents grpDoorSwing As System.Windows.Forms.GroupBox
    Friend WithEvents optLeft As System.Windows.Forms.RadioButton
End Class
