<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPowerOptions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPowerOptions))
        Me.grpOritation = New System.Windows.Forms.GroupBox
        Me.optRight = New System.Windows.Forms.RadioButton
        Me.optLeft = New System.Windows.Forms.RadioButton
        Me.optCentered = New System.Windows.Forms.RadioButton
        Me.grpIntPower = New System.Windows.Forms.GroupBox
        Me.optInt4 = New System.Windows.Forms.RadioButton
        Me.optInt3 = New System.Windows.Forms.RadioButton
        Me.optInt2 = New System.Windows.Forms.RadioButton
        Me.grpPower = New System.Windows.Forms.GroupBox
        Me.opt2duplex = New System.Windows.Forms.RadioButton
        Me.opt1duplex = New System.Windows.Forms.RadioButton
        Me.bntCancel = New System.Windows.Forms.Button
        Me.bntOK = New System.Windows.Forms.Button
        Me.grpVertOritation = New System.Windows.Forms.GroupBox
        Me.optFlush = New System.Windows.Forms.RadioButton
        Me.optBottom = New System.Windows.Forms.RadioButton
        Me.optTop = New System.Windows.Forms.RadioButton
        Me.optBoth = New System.Windows.Forms.RadioButton
        Me.grpOritation.SuspendLayout()
        Me.grpIntPower.SuspendLayout()
        Me.grpPower.SuspendLayout()
        Me.grpVertOritation.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpOritation
        '
        Me.grpOritation.Controls.Add(Me.optBoth)
        Me.grpOritation.Controls.Add(Me.optRight)
        Me.grpOritation.Controls.Add(Me.optLeft)
        Me.grpOritation.Controls.Add(Me.optCentered)
        Me.grpOritation.Location = New System.Drawing.Point(12, 9)
        Me.grpOritation.Name = "grpOritation"
        Me.grpOritation.Size = New System.Drawing.Size(204, 107)
        Me.grpOritation.TabIndex = 0
        Me.grpOritation.TabStop = False
        Me.grpOritation.Text = "Horizontal Orientation"
        '
        'optRight
        '
        Me.optRight.AutoSize = True
        Me.optRight.Location = New System.Drawing.Point(6, 62)
        Me.optRight.Name = "optRight"
        Me.optRight.Size = New System.Drawing.Size(50, 17)
        Me.optRight.TabIndex = 2
        Me.optRight.Text = "Right"
        Me.optRight.UseVisualStyleBackColor = True
        '
        'optLeft
        '
        Me.optLeft.AutoSize = True
        Me.optLeft.Location = New System.Drawing.Point(6, 39)
        Me.optLeft.Name = "optLeft"
        Me.optLeft.Size = New System.Drawing.Size(43, 17)
        Me.optLeft.TabIndex = 1
        Me.optLeft.Text = "Left"
        Me.optLeft.UseVisualStyleBackColor = True
        '
        'optCentered
        '
        Me.optCentered.AutoSize = True
        Me.optCentered.Location = New System.Drawing.Point(6, 16)
        Me.optCentered.Name = "optCentered"
        Me.optCentered.Size = New System.Drawing.Size(68, 17)
        Me.optCentered.TabIndex = 0
        Me.optCentered.Text = "Centered"
        Me.optCentered.UseVisualStyleBackColor = True
        '
        'grpIntPower
        '
        Me.grpIntPower.Controls.Add(Me.optInt4)
        Me.grpIntPower.Controls.Add(Me.optInt3)
        Me.grpIntPower.Controls.Add(Me.optInt2)
        Me.grpIntPower.Location = New System.Drawing.Point(12, 217)
        Me.grpIntPower.Name = "grpIntPower"
        Me.grpIntPower.Size = New System.Drawing.Size(204, 93)
        Me.grpIntPower.TabIndex = 1
        Me.grpIntPower.TabStop = False
        Me.grpIntPower.Text = "Outlet Configuration"
        '
        'optInt4
        '
        Me.optInt4.AutoSize = True
        Me.optInt4.Location = New System.Drawing.Point(6, 62)
        Me.optInt4.Name = "optInt4"
        Me.optInt4.Size = New System.Drawing.Size(171, 17)
        Me.optInt4.TabIndex = 2
        Me.optInt4.Text = "4 Cut out for 4 electrical outlets"
        Me.optInt4.UseVisualStyleBackColor = True
        '
        'optInt3
        '
        Me.optInt3.AutoSize = True
        Me.optInt3.Location = New System.Drawing.Point(6, 39)
        Me.optInt3.Name = "optInt3"
        Me.optInt3.Size = New System.Drawing.Size(171, 17)
        Me.optInt3.TabIndex = 1
        Me.optInt3.Text = "3 Cut out for 2 electrical outlets"
        Me.optInt3.UseVisualStyleBackColor = True
        '
        'optInt2
        '
        Me.optInt2.AutoSize = True
        Me.optInt2.Location = New System.Drawing.Point(6, 16)
        Me.optInt2.Name = "optInt2"
        Me.optInt2.Size = New System.Drawing.Size(171, 17)
        Me.optInt2.TabIndex = 0
        Me.optInt2.Text = "2 Cut out for 2 electrical outlets"
        Me.optInt2.UseVisualStyleBackColor = True
        '
        'grpPower
        '
        Me.grpPower.Controls.Add(Me.opt2duplex)
        Me.grpPower.Controls.Add(Me.opt1duplex)
        Me.grpPower.Location = New System.Drawing.Point(12, 217)
        Me.grpPower.Name = "grpPower"
        Me.grpPower.Size = New System.Drawing.Size(204, 93)
        Me.grpPower.TabIndex = 2
        Me.grpPower.TabStop = False
        Me.grpPower.Text = "Outlet Configuration"
        '
        'opt2duplex
        '
        Me.opt2duplex.AutoSize = True
        Me.opt2duplex.Location = New System.Drawing.Point(6, 39)
        Me.opt2duplex.Name = "opt2duplex"
        Me.opt2duplex.Size = New System.Drawing.Size(148, 17)
        Me.opt2duplex.TabIndex = 1
        Me.opt2duplex.Text = "2 duplex outlets plus VDM"
        Me.opt2duplex.UseVisualStyleBackColor = True
        '
        'opt1duplex
        '
        Me.opt1duplex.AutoSize = True
        Me.opt1duplex.Location = New System.Drawing.Point(6, 16)
        Me.opt1duplex.Name = "opt1duplex"
        Me.opt1duplex.Size = New System.Drawing.Size(143, 17)
        Me.opt1duplex.TabIndex = 0
        Me.opt1duplex.Text = "1 duplex outlet plus VDM"
        Me.opt1duplex.UseVisualStyleBackColor = True
        '
        'bntCancel
        '
        Me.bntCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bntCancel.Location = New System.Drawing.Point(73, 318)
        Me.bntCancel.Name = "bntCancel"
        Me.bntCancel.Size = New System.Drawing.Size(60, 20)
        Me.bntCancel.TabIndex = 3
        Me.bntCancel.Text = "Cancel"
        Me.bntCancel.UseVisualStyleBackColor = True
        '
        'bntOK
        '
        Me.bntOK.Location = New System.Drawing.Point(156, 318)
        Me.bntOK.Name = "bntOK"
        Me.bntOK.Size = New System.Drawing.Size(60, 20)
        Me.bntOK.TabIndex = 4
        Me.bntOK.Text = "Ok"
        Me.bntOK.UseVisualStyleBackColor = True
        '
        'grpVertOritation
        '
        Me.grpVertOritation.Controls.Add(Me.optFlush)
        Me.grpVertOritation.Controls.Add(Me.optBottom)
        Me.grpVertOritation.Controls.Add(Me.optTop)
        Me.grpVertOritation.Location = New System.Drawing.Point(11, 125)
        Me.grpVertOritation.Name = "grpVertOritation"
        Me.grpVertOritation.Size = New System.Drawing.Size(204, 83)
        Me.grpVertOritation.TabIndex = 5
        Me.grpVertOritation.TabStop = False
        Me.grpVertOritation.Text = "Verticle Orientation"
        '
        'optFlush
        '
        Me.optFlush.AutoSize = True
        Me.optFlush.Location = New System.Drawing.Point(6, 62)
        Me.optFlush.Name = "optFlush"
        Me.optFlush.Size = New System.Drawing.Size(50, 17)
        Me.optFlush.TabIndex = 2
        Me.optFlush.Text = "Flush"
        Me.optFlush.UseVisualStyleBackColor = True
        '
        'optBottom
        '
        Me.optBottom.AutoSize = True
        Me.optBottom.Location = New System.Drawing.Point(6, 39)
        Me.optBottom.Name = "optBottom"
        Me.optBottom.Size = New System.Drawing.Size(58, 17)
        Me.optBottom.TabIndex = 1
        Me.optBottom.Text = "Bottom"
        Me.optBottom.UseVisualStyleBackColor = True
        '
        'optTop
        '
        Me.optTop.AutoSize = True
        Me.optTop.Location = New System.Drawing.Point(6, 16)
        Me.optTop.Name = "optTop"
        Me.optTop.Size = New System.Drawing.Size(44, 17)
        Me.optTop.TabIndex = 0
        Me.optTop.Text = "Top"
        Me.optTop.UseVisualStyleBackColor = True
        '
        'optBoth
        '
        Me.optBoth.AutoSize = True
        Me.optBoth.Location = New System.Drawing.Point(6, 85)
        Me.optBoth.Name = "optBoth"
        Me.optBoth.Size = New System.Drawing.Size(47, 17)
        Me.optBoth.TabIndex = 3
        Me.optBoth.Text = "Both"
        Me.optBoth.UseVisualStyleBackColor = True
        '
        'frmPowerOptions
        '
        Me.AcceptButton = Me.bntOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.bntCancel
        Me.ClientSize = New System.Drawing.Size(226, 345)
        Me.Controls.Add(Me.bntOK)
        Me.Controls.Add(Me.bntCancel)
        Me.Controls.Add(Me.grpIntPower)
        Me.Controls.Add(Me.grpPower)
        Me.Controls.Add(Me.grpVertOritation)
        Me.Controls.Add(Me.grpOritation)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPowerOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Power/Communication Options"
        Me.TopMost = True
        Me.grpOritation.ResumeLayout(False)
        Me.grpOritation.PerformLayout()
        Me.grpIntPower.ResumeLayout(False)
        Me.grpIntPower.PerformLayout()
        Me.grpPower.ResumeLayout(False)
        Me.grpPower.PerformLayout()
        Me.grpVertOritation.ResumeLayout(False)
        Me.grpVertOritation.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpOritation As System.Windows.Forms.GroupBox
    Friend WithEvents optRight As System.Windows.Forms.RadioButton
    Friend WithEvents optLeft As System.Windows.Forms.RadioButton
    Friend WithEvents optCentered As System.Windows.Forms.RadioButton
    Friend WithEvents grpIntPower As System.Windows.Forms.GroupBox
    Friend WithEvents optInt4 As System.Windows.Forms.RadioButton
    Friend WithEvents optInt3 As System.Windows.Forms.RadioButton
    Friend WithEvents optInt2 As System.Windows.Forms.RadioButton
    Friend WithEvents grpPower As System.Windows.Forms.GroupBox
    Friend WithEvents opt2duplex As System.Windows.Forms.RadioButton
    Friend WithEvents opt1duplex As System.Windows.Forms.RadioButton
    Friend WithEvents bntCancel As System.Windows.Forms.Button
    Friend WithEvents bntOK As System.Windows.Forms.Button
    Friend WithEvents grpVertOritation As System.Windows.Forms.GroupBox
    Friend WithEvents optFlush As System.Windows.Forms.RadioButton
    Friend WithEvents optBottom As System.Windows.Forms.RadioButton
    Friend WithEvents optTop As System.Windows.Forms.RadioButton
    Friend WithEvents optBoth As System.Windows.Forms.RadioButton
End Class
