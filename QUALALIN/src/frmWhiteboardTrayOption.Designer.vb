<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWhiteboardTrayOption
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkDisplayWindow = New System.Windows.Forms.CheckBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.grpTray = New System.Windows.Forms.GroupBox
        Me.optNoTray = New System.Windows.Forms.RadioButton
        Me.optTray = New System.Windows.Forms.RadioButton
        Me.grpTray.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkDisplayWindow
        '
        Me.chkDisplayWindow.BackColor = System.Drawing.SystemColors.Control
        Me.chkDisplayWindow.Checked = True
        Me.chkDisplayWindow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisplayWindow.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisplayWindow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisplayWindow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDisplayWindow.Location = New System.Drawing.Point(15, 61)
        Me.chkDisplayWindow.Name = "chkDisplayWindow"
        Me.chkDisplayWindow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisplayWindow.Size = New System.Drawing.Size(186, 25)
        Me.chkDisplayWindow.TabIndex = 42
        Me.chkDisplayWindow.Text = "Always show this window"
        Me.chkDisplayWindow.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(207, 39)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(70, 24)
        Me.btnCancel.TabIndex = 41
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(207, 9)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(70, 24)
        Me.btnOK.TabIndex = 40
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'grpTray
        '
        Me.grpTray.Controls.Add(Me.optNoTray)
        Me.grpTray.Controls.Add(Me.optTray)
        Me.grpTray.Location = New System.Drawing.Point(15, 9)
        Me.grpTray.Name = "grpTray"
        Me.grpTray.Size = New System.Drawing.Size(186, 47)
        Me.grpTray.TabIndex = 43
        Me.grpTray.TabStop = False
        Me.grpTray.Text = "Tray"
        '
        'optNoTray
        '
        Me.optNoTray.AutoSize = True
        Me.optNoTray.Checked = True
        Me.optNoTray.Location = New System.Drawing.Point(110, 19)
        Me.optNoTray.Name = "optNoTray"
        Me.optNoTray.Size = New System.Drawing.Size(51, 17)
        Me.optNoTray.TabIndex = 9
        Me.optNoTray.TabStop = True
        Me.optNoTray.Text = "None"
        Me.optNoTray.UseVisualStyleBackColor = True
        '
        'optTray
        '
        Me.optTray.AutoSize = True
        Me.optTray.Location = New System.Drawing.Point(18, 19)
        Me.optTray.Name = "optTray"
        Me.optTray.Size = New System.Drawing.Size(46, 17)
        Me.optTray.TabIndex = 7
        Me.optTray.Text = "Tray"
        Me.optTray.UseVisualStyleBackColor = True
        '
        'frmWhiteboardTrayOption
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(292, 91)
        Me.Controls.Add(Me.chkDisplayWindow)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpTray)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWhiteboardTrayOption"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Whiteboard Tray Option"
        Me.TopMost = True
        Me.grpTray.ResumeLayout(False)
        Me.grpTray.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents chkDisplayWindow As System.Windows.Forms.CheckBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents grpTray As System.Windows.Forms.GroupBox
    Friend WithEvents optNoTray As System.Windows.Forms.RadioButton
    Friend WithEvents optTray As System.Windows.Forms.RadioButton
End Class
