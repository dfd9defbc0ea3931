Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlaceBeam
    Inherits Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlaceBeam))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.optPowerTwo = New System.Windows.Forms.RadioButton()
        Me.optPowerOne = New System.Windows.Forms.RadioButton()
        Me.optNonePower = New System.Windows.Forms.RadioButton()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.optPowerTwo)
        Me.GroupBox2.Controls.Add(Me.optPowerOne)
        Me.GroupBox2.Controls.Add(Me.optNonePower)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(216, 99)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Service Beam Power Options"
        '
        'optPowerTwo
        '
        Me.optPowerTwo.AutoSize = True
        Me.optPowerTwo.Location = New System.Drawing.Point(11, 72)
        Me.optPowerTwo.Name = "optPowerTwo"
        Me.optPowerTwo.Size = New System.Drawing.Size(196, 17)
        Me.optPowerTwo.TabIndex = 2
        Me.optPowerTwo.Text = "Power && Data Access on Two Sides"
        Me.optPowerTwo.UseVisualStyleBackColor = True
        '
        'optPowerOne
        '
        Me.optPowerOne.AutoSize = True
        Me.optPowerOne.Location = New System.Drawing.Point(11, 49)
        Me.optPowerOne.Name = "optPowerOne"
        Me.optPowerOne.Size = New System.Drawing.Size(190, 17)
        Me.optPowerOne.TabIndex = 1
        Me.optPowerOne.Text = "Power && Data Access on One Side"
        Me.optPowerOne.UseVisualStyleBackColor = True
        '
        'optNonePower
        '
        Me.optNonePower.AutoSize = True
        Me.optNonePower.Checked = True
        Me.optNonePower.Location = New System.Drawing.Point(11, 25)
        Me.optNonePower.Name = "optNonePower"
        Me.optNonePower.Size = New System.Drawing.Size(151, 17)
        Me.optNonePower.TabIndex = 0
        Me.optNonePower.TabStop = True
        Me.optNonePower.Text = "None Power && Data Access"
        Me.optNonePower.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(36, 117)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(60, 25)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(145, 117)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(60, 25)
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'frmPlaceBeam
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(240, 148)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPlaceBeam"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Service Beam Power Options"
        Me.TopMost = True
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents optPowerOne As System.Windows.Forms.RadioButton
    Friend WithEvents optNonePower As System.Windows.Forms.RadioButton
    Friend WithEvents optPowerTwo As System.Windows.Forms.RadioButton
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
End Class
