<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintSelection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintSelection))
        Me.bntOK = New System.Windows.Forms.Button
        Me.bntCancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.chklstPanelType = New System.Windows.Forms.CheckedListBox
        Me.btnCheckAll = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'bntOK
        '
        Me.bntOK.Location = New System.Drawing.Point(137, 79)
        Me.bntOK.Name = "bntOK"
        Me.bntOK.Size = New System.Drawing.Size(60, 22)
        Me.bntOK.TabIndex = 0
        Me.bntOK.Text = "&OK"
        Me.bntOK.UseVisualStyleBackColor = True
        '
        'bntCancel
        '
        Me.bntCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bntCancel.Location = New System.Drawing.Point(137, 106)
        Me.bntCancel.Name = "bntCancel"
        Me.bntCancel.Size = New System.Drawing.Size(60, 22)
        Me.bntCancel.TabIndex = 1
        Me.bntCancel.Text = "&Cancel"
        Me.bntCancel.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Panel type name:"
        '
        'chklstPanelType
        '
        Me.chklstPanelType.CheckOnClick = True
        Me.chklstPanelType.FormattingEnabled = True
        Me.chklstPanelType.Location = New System.Drawing.Point(4, 25)
        Me.chklstPanelType.Name = "chklstPanelType"
        Me.chklstPanelType.Size = New System.Drawing.Size(127, 154)
        Me.chklstPanelType.TabIndex = 4
        '
        'btnCheckAll
        '
        Me.btnCheckAll.Location = New System.Drawing.Point(137, 25)
        Me.btnCheckAll.Name = "btnCheckAll"
        Me.btnCheckAll.Size = New System.Drawing.Size(60, 22)
        Me.btnCheckAll.TabIndex = 5
        Me.btnCheckAll.Text = "Check &All"
        Me.btnCheckAll.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnCheckAll.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(137, 52)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(60, 22)
        Me.btnReset.TabIndex = 6
        Me.btnReset.Text = "&Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'frmPrintSelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(201, 185)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnCheckAll)
        Me.Controls.Add(Me.chklstPanelType)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bntCancel)
        Me.Controls.Add(Me.bntOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrintSelection"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print panel type(s)"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bntOK As System.Windows.Forms.Button
    Friend WithEvents bntCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chklstPanelType As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnCheckAll As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
End Class
