Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.Label19.Size = New System.Drawing.Size(38, 13)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "15""  H"
        Me.Ex_Whiteboard1.Image = CType(resources.GetObject("Ex_Whiteboard1.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard1.Location = New System.Drawing.Point(15, 67)
        Me.Ex_Whiteboard1.Name = "Ex_Whiteboard1"
        Me.Ex_Whiteboard1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Whiteboard1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Whiteboard1.TabIndex = 29
        Me.Ex_Whiteboard1.TabStop = False
        Me.Ex_Whiteboard1.Tag = "1"
        Me.Tab_Page9.Controls.Add(Me.TabPage25)
        Me.Tab_Page9.Location = New System.Drawing.Point(381, 64)
        Me.Tab_Page9.Name = "Tab_Page9"
        Me.Tab_Page9.Padding = New System.Drawing.Point(93, 3)
        Me.Tab_Page9.SelectedIndex = 0
        Me.Tab_Page9.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page9.TabIndex = 56
        Me.Tab_Page9.TabStop = False
        Me.Tab_Page9.Tag = "9"
        Me.TabPage25.AutoScroll = True
        Me.TabPage25.BackColor = System.Drawing.Color.White
        Me.TabPage25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage25.Controls.Add(Me.Label58)
        Me.TabPage25.Controls.Add(Me.Ex_Baseboard3)
        Me.TabPage25.Controls.Add(Me.Label57)
        Me.TabPage25.Controls.Add(Me.Ex_Baseboard2)
        Me.TabPage25.Controls.Add(Me.Label47)
        Me.TabPage25.Controls.Add(Me.Ex_Baseboard1)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(284, 349)
        Me.TabPage25.TabIndex = 0
        Me.TabPage25.Text = "Baseboard Elements"
        Me.TabPage25.ToolTipText = "Tackable Element"
        Me.TabPage25.UseVisualStyleBackColor = True
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Location = New System.Drawing.Point(22, 174)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(101, 13)
        Me.Label58.TabIndex = 48
        Me.Label58.Text = "15"" Flintwood (TFB)"
        Me.Ex_Baseboard3.Image = CType(resources.GetObject("Ex_Baseboard3.Image"), System.Drawing.Image)
        Me.Ex_Baseboard3.Location = New System.Drawing.Point(15, 151)
        Me.Ex_Baseboard3.Name = "Ex_Baseboard3"
        Me.Ex_Baseboard3.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Baseboard3.TabIndex = 47
        Me.Ex_Baseboard3.TabStop = False
        Me.Ex_Baseboard3.Tag = "0"
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Location = New System.Drawing.Point(30, 113)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(85, 13)
        Me.Label57.TabIndex = 46
        Me.Label57.Text = "15"" Metal (TMB)"
        Me.Ex_Baseboard2.Image = CType(resources.GetObject("Ex_Baseboard2.Image"), System.Drawing.Image)
        Me.Ex_Baseboard2.Location = New System.Drawing.Point(15, 91)
        Me.Ex_Baseboard2.Name = "Ex_Baseboard2"
        Me.Ex_Baseboard2.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Baseboard2.TabIndex = 45
        Me.Ex_Baseboard2.TabStop = False
        Me.Ex_Baseboard2.Tag = "0"
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Location = New System.Drawing.Point(23, 52)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(99, 13)
        Me.Label47.TabIndex = 44
        Me.Label47.Text = "15"" Laminate (TLB)"
        Me.Ex_Baseboard1.Image = CType(resources.GetObject("Ex_Baseboard1.Image"), System.Drawing.Image)
        Me.Ex_Baseboard1.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Baseboard1.Name = "Ex_Baseboard1"
        Me.Ex_Baseboard1.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Baseboard1.TabIndex = 43
        Me.Ex_Baseboard1.TabStop = False
        Me.Ex_Baseboard1.Tag = "0"
        Me.Tab_Page5.Controls.Add(Me.tbModular)
        Me.Tab_Page5.Controls.Add(Me.tbSuper)
        Me.Tab_Page5.Location = New System.Drawing.Point(381, 64)
        Me.Tab_Page5.Name = "Tab_Page5"
        Me.Tab_Page5.Padding = New System.Drawing.Point(37, 3)
        Me.Tab_Page5.SelectedIndex = 0
        Me.Tab_Page5.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page5.TabIndex = 32
        Me.Tab_Page5.Tag = "5"
        Me.tbModular.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbModular.Controls.Add(Me.Label150)
        Me.tbModular.Controls.Add(Me.Label149)
        Me.tbModular.Controls.Add(Me.Label133)
        Me.tbModular.Controls.Add(Me.Label116)
        Me.tbModular.Controls.Add(Me.paneloptions0)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MPR_4)
        Me.tbModular.Controls.Add(Me.Label134)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MPR_2)
        Me.tbModular.Controls.Add(Me.Label135)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MPR_3)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MPR_0)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MPR_1)
        Me.tbModular.Controls.Add(Me.Label136)
        Me.tbModular.Controls.Add(Me.Label137)
        Me.tbModular.Controls.Add(Me.Label138)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MP_4)
        Me.tbModular.Controls.Add(Me.Label43)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MP_2)
        Me.tbModular.Controls.Add(Me.Label96)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MP_3)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MP_0)
        Me.tbModular.Controls.Add(Me.Ex_BaseFrame_MP_1)
        Me.tbModular.Controls.Add(Me.Label100)
        Me.tbModular.Controls.Add(Me.Label101)
        Me.tbModular.Controls.Add(Me.Label103)
        Me.tbModular.Location = New System.Drawing.Point(4, 22)
        Me.tbModular.Name = "tbModular"
        Me.tbModular.Size = New System.Drawing.Size(284, 349)
        Me.tbModular.TabIndex = 1
        Me.tbModular.Text = "Modular Panels"
        Me.tbModular.UseVisualStyleBackColor = True
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label150.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label150.Location = New System.Drawing.Point(122, 208)
        Me.Label150.Name = "Label150"
        Me.Label150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label150.Size = New System.Drawing.Size(39, 14)
        Me.Label150.TabIndex = 118
        Me.Label150.Text = "(TPM)"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label149.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label149.Location = New System.Drawing.Point(118, 22)
        Me.Label149.Name = "Label149"
        Me.Label149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label149.Size = New System.Drawing.Size(46, 14)
        Me.Label149.TabIndex = 117
        Me.Label149.Text = "(TPMN)"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label133.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label133.Location = New System.Drawing.Point(27, 194)
        Me.Label133.Name = "Label133"
        Me.Label133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label133.Size = New System.Drawing.Size(211, 14)
        Me.Label133.TabIndex = 116
        Me.Label133.Text = "Modular Panel Frames with Raceway "
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label116.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label116.Location = New System.Drawing.Point(27, 9)
        Me.Label116.Name = "Label116"
        Me.Label116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label116.Size = New System.Drawing.Size(229, 14)
        Me.Label116.TabIndex = 115
        Me.Label116.Text = "Modular Panel Frames without Raceway "
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.paneloptions0.Image = CType(resources.GetObject("paneloptions0.Image"), System.Drawing.Image)
        Me.paneloptions0.Location = New System.Drawing.Point(265, 0)
        Me.paneloptions0.Name = "paneloptions0"
        Me.paneloptions0.Size = New System.Drawing.Size(17, 16)
        Me.paneloptions0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.paneloptions0.TabIndex = 81
        Me.paneloptions0.TabStop = False
        Me.paneloptions0.Tag = "0"
        Me.Ex_BaseFrame_MPR_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MPR_4.Image = CType(resources.GetObject("Ex_BaseFrame_MPR_4.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MPR_4.Location = New System.Drawing.Point(225, 224)
        Me.Ex_BaseFrame_MPR_4.Name = "Ex_BaseFrame_MPR_4"
        Me.Ex_BaseFrame_MPR_4.Size = New System.Drawing.Size(40, 100)
        Me.Ex_BaseFrame_MPR_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MPR_4.TabIndex = 110
        Me.Ex_BaseFrame_MPR_4.TabStop = False
        Me.Ex_BaseFrame_MPR_4.Tag = "4"
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label134.Location = New System.Drawing.Point(71, 325)
        Me.Label134.Name = "Label134"
        Me.Label134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label134.Size = New System.Drawing.Size(36, 14)
        Me.Label134.TabIndex = 114
        Me.Label134.Text = "42""  H"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_BaseFrame_MPR_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MPR_2.Image = CType(resources.GetObject("Ex_BaseFrame_MPR_2.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MPR_2.Location = New System.Drawing.Point(121, 264)
        Me.Ex_BaseFrame_MPR_2.Name = "Ex_BaseFrame_MPR_2"
        Me.Ex_BaseFrame_MPR_2.Size = New System.Drawing.Size(40, 60)
        Me.Ex_BaseFrame_MPR_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MPR_2.TabIndex = 113
        Me.Ex_BaseFrame_MPR_2.TabStop = False
        Me.Ex_BaseFrame_MPR_2.Tag = "2"
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label135.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label135.Location = New System.Drawing.Point(229, 325)
        Me.Label135.Name = "Label135"
        Me.Label135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label135.Size = New System.Drawing.Size(33, 14)
        Me.Label135.TabIndex = 112
        Me.Label135.Text = "81"" H"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_BaseFrame_MPR_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MPR_3.Image = CType(resources.GetObject("Ex_BaseFrame_MPR_3.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MPR_3.Location = New System.Drawing.Point(173, 244)
        Me.Ex_BaseFrame_MPR_3.Name = "Ex_BaseFrame_MPR_3"
        Me.Ex_BaseFrame_MPR_3.Size = New System.Drawing.Size(40, 80)
        Me.Ex_BaseFrame_MPR_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MPR_3.TabIndex = 111
        Me.Ex_BaseFrame_MPR_3.TabStop = False
        Me.Ex_BaseFrame_MPR_3.Tag = "3"
        Me.Ex_BaseFrame_MPR_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MPR_0.Image = CType(resources.GetObject("Ex_BaseFrame_MPR_0.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MPR_0.Location = New System.Drawing.Point(17, 284)
        Me.Ex_BaseFrame_MPR_0.Name = "Ex_BaseFrame_MPR_0"
        Me.Ex_BaseFrame_MPR_0.Size = New System.Drawing.Size(40, 40)
        Me.Ex_BaseFrame_MPR_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MPR_0.TabIndex = 109
        Me.Ex_BaseFrame_MPR_0.TabStop = False
        Me.Ex_BaseFrame_MPR_0.Tag = "0"
        Me.Ex_BaseFrame_MPR_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MPR_1.Image = CType(resources.GetObject("Ex_BaseFrame_MPR_1.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MPR_1.Location = New System.Drawing.Point(69, 274)
        Me.Ex_BaseFrame_MPR_1.Name = "Ex_BaseFrame_MPR_1"
        Me.Ex_BaseFrame_MPR_1.Size = New System.Drawing.Size(40, 50)
        Me.Ex_BaseFrame_MPR_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MPR_1.TabIndex = 108
        Me.Ex_BaseFrame_MPR_1.TabStop = False
        Me.Ex_BaseFrame_MPR_1.Tag = "1"
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label136.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label136.Location = New System.Drawing.Point(123, 325)
        Me.Label136.Name = "Label136"
        Me.Label136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label136.Size = New System.Drawing.Size(36, 14)
        Me.Label136.TabIndex = 107
        Me.Label136.Text = "51""  H"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label137.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label137.Location = New System.Drawing.Point(175, 325)
        Me.Label137.Name = "Label137"
        Me.Label137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label137.Size = New System.Drawing.Size(36, 14)
        Me.Label137.TabIndex = 106
        Me.Label137.Text = "66""  H"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label138.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label138.Location = New System.Drawing.Point(19, 325)
        Me.Label138.Name = "Label138"
        Me.Label138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label138.Size = New System.Drawing.Size(36, 14)
        Me.Label138.TabIndex = 105
        Me.Label138.Text = "36""  H"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_BaseFrame_MP_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MP_4.Image = CType(resources.GetObject("Ex_BaseFrame_MP_4.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MP_4.Location = New System.Drawing.Point(225, 38)
        Me.Ex_BaseFrame_MP_4.Name = "Ex_BaseFrame_MP_4"
        Me.Ex_BaseFrame_MP_4.Size = New System.Drawing.Size(40, 100)
        Me.Ex_BaseFrame_MP_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MP_4.TabIndex = 74
        Me.Ex_BaseFrame_MP_4.TabStop = False
        Me.Ex_BaseFrame_MP_4.Tag = "4"
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(71, 139)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(36, 14)
        Me.Label43.TabIndex = 80
        Me.Label43.Text = "42""  H"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_BaseFrame_MP_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MP_2.Image = CType(resources.GetObject("Ex_BaseFrame_MP_2.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MP_2.Location = New System.Drawing.Point(121, 78)
        Me.Ex_BaseFrame_MP_2.Name = "Ex_BaseFrame_MP_2"
        Me.Ex_BaseFrame_MP_2.Size = New System.Drawing.Size(40, 60)
        Me.Ex_BaseFrame_MP_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MP_2.TabIndex = 79
        Me.Ex_BaseFrame_MP_2.TabStop = False
        Me.Ex_BaseFrame_MP_2.Tag = "2"
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(229, 139)
        Me.Label96.Name = "Label96"
        Me.Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label96.Size = New System.Drawing.Size(33, 14)
        Me.Label96.TabIndex = 78
        Me.Label96.Text = "81"" H"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_BaseFrame_MP_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MP_3.Image = CType(resources.GetObject("Ex_BaseFrame_MP_3.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MP_3.Location = New System.Drawing.Point(173, 58)
        Me.Ex_BaseFrame_MP_3.Name = "Ex_BaseFrame_MP_3"
        Me.Ex_BaseFrame_MP_3.Size = New System.Drawing.Size(40, 80)
        Me.Ex_BaseFrame_MP_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MP_3.TabIndex = 76
        Me.Ex_BaseFrame_MP_3.TabStop = False
        Me.Ex_BaseFrame_MP_3.Tag = "3"
        Me.Ex_BaseFrame_MP_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MP_0.Image = CType(resources.GetObject("Ex_BaseFrame_MP_0.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MP_0.Location = New System.Drawing.Point(17, 98)
        Me.Ex_BaseFrame_MP_0.Name = "Ex_BaseFrame_MP_0"
        Me.Ex_BaseFrame_MP_0.Size = New System.Drawing.Size(40, 40)
        Me.Ex_BaseFrame_MP_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MP_0.TabIndex = 73
        Me.Ex_BaseFrame_MP_0.TabStop = False
        Me.Ex_BaseFrame_MP_0.Tag = "0"
        Me.Ex_BaseFrame_MP_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_MP_1.Image = CType(resources.GetObject("Ex_BaseFrame_MP_1.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_MP_1.Location = New System.Drawing.Point(69, 88)
        Me.Ex_BaseFrame_MP_1.Name = "Ex_BaseFrame_MP_1"
        Me.Ex_BaseFrame_MP_1.Size = New System.Drawing.Size(40, 50)
        Me.Ex_BaseFrame_MP_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_MP_1.TabIndex = 71
        Me.Ex_BaseFrame_MP_1.TabStop = False
        Me.Ex_BaseFrame_MP_1.Tag = "1"
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(123, 139)
        Me.Label100.Name = "Label100"
        Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label100.Size = New System.Drawing.Size(36, 14)
        Me.Label100.TabIndex = 68
        Me.Label100.Text = "51""  H"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(175, 139)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(36, 14)
        Me.Label101.TabIndex = 67
        Me.Label101.Text = "66""  H"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label103.Location = New System.Drawing.Point(19, 139)
        Me.Label103.Name = "Label103"
        Me.Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label103.Size = New System.Drawing.Size(36, 14)
        Me.Label103.TabIndex = 65
        Me.Label103.Text = "36""  H"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tbSuper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSuper.Controls.Add(Me.Label152)
        Me.tbSuper.Controls.Add(Me.Label151)
        Me.tbSuper.Controls.Add(Me.Label146)
        Me.tbSuper.Controls.Add(Me.Label117)
        Me.tbSuper.Controls.Add(Me.PanelOptions1)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_SR4)
        Me.tbSuper.Controls.Add(Me.Label141)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_SR2)
        Me.tbSuper.Controls.Add(Me.Label142)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_SR3)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_SR0)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_SR1)
        Me.tbSuper.Controls.Add(Me.Label143)
        Me.tbSuper.Controls.Add(Me.Label144)
        Me.tbSuper.Controls.Add(Me.Label145)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_S4)
        Me.tbSuper.Controls.Add(Me.Label118)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_S2)
        Me.tbSuper.Controls.Add(Me.Label119)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_S3)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_S1)
        Me.tbSuper.Controls.Add(Me.Label120)
        Me.tbSuper.Controls.Add(Me.Label121)
        Me.tbSuper.Controls.Add(Me.Ex_BaseFrame_S0)
        Me.tbSuper.Controls.Add(Me.Label97)
        Me.tbSuper.Location = New System.Drawing.Point(4, 22)
        Me.tbSuper.Name = "tbSuper"
        Me.tbSuper.Size = New System.Drawing.Size(284, 349)
        Me.tbSuper.TabIndex = 2
        Me.tbSuper.Text = "Super Panels"
        Me.tbSuper.UseVisualStyleBackColor = True
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label152.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label152.Location = New System.Drawing.Point(121, 22)
        Me.Label152.Name = "Label152"
        Me.Label152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label152.Size = New System.Drawing.Size(43, 14)
        Me.Label152.TabIndex = 129
        Me.Label152.Text = "(TPXN)"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label151.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label151.Location = New System.Drawing.Point(124, 208)
        Me.Label151.Name = "Label151"
        Me.Label151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label151.Size = New System.Drawing.Size(36, 14)
        Me.Label151.TabIndex = 128
        Me.Label151.Text = "(TPX)"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label146.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label146.Location = New System.Drawing.Point(37, 194)
        Me.Label146.Name = "Label146"
        Me.Label146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label146.Size = New System.Drawing.Size(199, 14)
        Me.Label146.TabIndex = 127
        Me.Label146.Text = "Super Panel Frames with Raceway "
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label117.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label117.Location = New System.Drawing.Point(34, 9)
        Me.Label117.Name = "Label117"
        Me.Label117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label117.Size = New System.Drawing.Size(217, 14)
        Me.Label117.TabIndex = 126
        Me.Label117.Text = "Super Panel Frames without Raceway "
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PanelOptions1.Image = CType(resources.GetObject("PanelOptions1.Image"), System.Drawing.Image)
        Me.PanelOptions1.Location = New System.Drawing.Point(265, 0)
        Me.PanelOptions1.Name = "PanelOptions1"
        Me.PanelOptions1.Size = New System.Drawing.Size(17, 16)
        Me.PanelOptions1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PanelOptions1.TabIndex = 76
        Me.PanelOptions1.TabStop = False
        Me.PanelOptions1.Tag = "1"
        Me.Ex_BaseFrame_SR4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_SR4.Image = CType(resources.GetObject("Ex_BaseFrame_SR4.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_SR4.Location = New System.Drawing.Point(225, 224)
        Me.Ex_BaseFrame_SR4.Name = "Ex_BaseFrame_SR4"
        Me.Ex_BaseFrame_SR4.Size = New System.Drawing.Size(40, 100)
        Me.Ex_BaseFrame_SR4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_SR4.TabIndex = 121
        Me.Ex_BaseFrame_SR4.TabStop = False
        Me.Ex_BaseFrame_SR4.Tag = "4"
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label141.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label141.Location = New System.Drawing.Point(71, 325)
        Me.Label141.Name = "Label141"
        Me.Label141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label141.Size = New System.Drawing.Size(36, 14)
        Me.Label141.TabIndex = 125
        Me.Label141.Text = "42""  H"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_BaseFrame_SR2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_SR2.Image = CType(resources.GetObject("Ex_BaseFrame_SR2.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_SR2.Location = New System.Drawing.Point(121, 264)
        Me.Ex_BaseFrame_SR2.Name = "Ex_BaseFrame_SR2"
        Me.Ex_BaseFrame_SR2.Size = New System.Drawing.Size(40, 60)
        Me.Ex_BaseFrame_SR2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_SR2.TabIndex = 124
        Me.Ex_BaseFrame_SR2.TabStop = False
        Me.Ex_BaseFrame_SR2.Tag = "2"
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label142.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label142.Location = New System.Drawing.Point(229, 325)
        Me.Label142.Name = "Label142"
        Me.Label142.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label142.Size = New System.Drawing.Size(33, 14)
        Me.Label142.TabIndex = 123
        Me.Label142.Text = "81"" H"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_BaseFrame_SR3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_SR3.Image = CType(resources.GetObject("Ex_BaseFrame_SR3.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_SR3.Location = New System.Drawing.Point(173, 244)
        Me.Ex_BaseFrame_SR3.Name = "Ex_BaseFrame_SR3"
        Me.Ex_BaseFrame_SR3.Size = New System.Drawing.Size(40, 80)
        Me.Ex_BaseFrame_SR3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_SR3.TabIndex = 122
        Me.Ex_BaseFrame_SR3.TabStop = False
        Me.Ex_BaseFrame_SR3.Tag = "3"
        Me.Ex_BaseFrame_SR0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_SR0.Image = CType(resources.GetObject("Ex_BaseFrame_SR0.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_SR0.Location = New System.Drawing.Point(17, 284)
        Me.Ex_BaseFrame_SR0.Name = "Ex_BaseFrame_SR0"
        Me.Ex_BaseFrame_SR0.Size = New System.Drawing.Size(40, 40)
        Me.Ex_BaseFrame_SR0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_SR0.TabIndex = 120
        Me.Ex_BaseFrame_SR0.TabStop = False
        Me.Ex_BaseFrame_SR0.Tag = "0"
        Me.Ex_BaseFrame_SR1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_SR1.Image = CType(resources.GetObject("Ex_BaseFrame_SR1.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_SR1.Location = New System.Drawing.Point(69, 274)
        Me.Ex_BaseFrame_SR1.Name = "Ex_BaseFrame_SR1"
        Me.Ex_BaseFrame_SR1.Size = New System.Drawing.Size(40, 50)
        Me.Ex_BaseFrame_SR1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_SR1.TabIndex = 119
        Me.Ex_BaseFrame_SR1.TabStop = False
        Me.Ex_BaseFrame_SR1.Tag = "1"
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label143.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label143.Location = New System.Drawing.Point(123, 325)
        Me.Label143.Name = "Label143"
        Me.Label143.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label143.Size = New System.Drawing.Size(36, 14)
        Me.Label143.TabIndex = 118
        Me.Label143.Text = "51""  H"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label144.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label144.Location = New System.Drawing.Point(175, 325)
        Me.Label144.Name = "Label144"
        Me.Label144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label144.Size = New System.Drawing.Size(36, 14)
        Me.Label144.TabIndex = 117
        Me.Label144.Text = "66""  H"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label145.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label145.Location = New System.Drawing.Point(19, 325)
        Me.Label145.Name = "Label145"
        Me.Label145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label145.Size = New System.Drawing.Size(36, 14)
        Me.Label145.TabIndex = 116
        Me.Label145.Text = "36""  H"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_BaseFrame_S4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_S4.Image = CType(resources.GetObject("Ex_BaseFrame_S4.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S4.Location = New System.Drawing.Point(225, 38)
        Me.Ex_BaseFrame_S4.Name = "Ex_BaseFrame_S4"
        Me.Ex_BaseFrame_S4.Size = New System.Drawing.Size(40, 100)
        Me.Ex_BaseFrame_S4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S4.TabIndex = 86
        Me.Ex_BaseFrame_S4.TabStop = False
        Me.Ex_BaseFrame_S4.Tag = "4"
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(71, 139)
        Me.Label118.Name = "Label118"
        Me.Label118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label118.Size = New System.Drawing.Size(36, 14)
        Me.Label118.TabIndex = 90
        Me.Label118.Text = "42""  H"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_BaseFrame_S2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_S2.Image = CType(resources.GetObject("Ex_BaseFrame_S2.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S2.Location = New System.Drawing.Point(121, 78)
        Me.Ex_BaseFrame_S2.Name = "Ex_BaseFrame_S2"
        Me.Ex_BaseFrame_S2.Size = New System.Drawing.Size(40, 60)
        Me.Ex_BaseFrame_S2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S2.TabIndex = 89
        Me.Ex_BaseFrame_S2.TabStop = False
        Me.Ex_BaseFrame_S2.Tag = "2"
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Location = New System.Drawing.Point(229, 139)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(33, 14)
        Me.Label119.TabIndex = 88
        Me.Label119.Text = "81"" H"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_BaseFrame_S3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_S3.Image = CType(resources.GetObject("Ex_BaseFrame_S3.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S3.Location = New System.Drawing.Point(173, 58)
        Me.Ex_BaseFrame_S3.Name = "Ex_BaseFrame_S3"
        Me.Ex_BaseFrame_S3.Size = New System.Drawing.Size(40, 80)
        Me.Ex_BaseFrame_S3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S3.TabIndex = 87
        Me.Ex_BaseFrame_S3.TabStop = False
        Me.Ex_BaseFrame_S3.Tag = "3"
        Me.Ex_BaseFrame_S1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_S1.Image = CType(resources.GetObject("Ex_BaseFrame_S1.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S1.Location = New System.Drawing.Point(69, 88)
        Me.Ex_BaseFrame_S1.Name = "Ex_BaseFrame_S1"
        Me.Ex_BaseFrame_S1.Size = New System.Drawing.Size(40, 50)
        Me.Ex_BaseFrame_S1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S1.TabIndex = 85
        Me.Ex_BaseFrame_S1.TabStop = False
        Me.Ex_BaseFrame_S1.Tag = "1"
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Location = New System.Drawing.Point(123, 139)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(36, 14)
        Me.Label120.TabIndex = 84
        Me.Label120.Text = "51""  H"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label121.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label121.Location = New System.Drawing.Point(175, 139)
        Me.Label121.Name = "Label121"
        Me.Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label121.Size = New System.Drawing.Size(36, 14)
        Me.Label121.TabIndex = 83
        Me.Label121.Text = "66""  H"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_BaseFrame_S0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_S0.Image = CType(resources.GetObject("Ex_BaseFrame_S0.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S0.Location = New System.Drawing.Point(17, 98)
        Me.Ex_BaseFrame_S0.Name = "Ex_BaseFrame_S0"
        Me.Ex_BaseFrame_S0.Size = New System.Drawing.Size(40, 40)
        Me.Ex_BaseFrame_S0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_BaseFrame_S0.TabIndex = 75
        Me.Ex_BaseFrame_S0.TabStop = False
        Me.Ex_BaseFrame_S0.Tag = "0"
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(19, 139)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(36, 14)
        Me.Label97.TabIndex = 74
        Me.Label97.Text = "36""  H"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tab_Page7.Controls.Add(Me.TabPage15)
        Me.Tab_Page7.Location = New System.Drawing.Point(381, 64)
        Me.Tab_Page7.Name = "Tab_Page7"
        Me.Tab_Page7.Padding = New System.Drawing.Point(116, 3)
        Me.Tab_Page7.SelectedIndex = 0
        Me.Tab_Page7.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page7.TabIndex = 39
        Me.Tab_Page7.TabStop = False
        Me.Tab_Page7.Tag = "7"
        Me.TabPage15.BackColor = System.Drawing.Color.White
        Me.TabPage15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage15.Controls.Add(Me.Label14)
        Me.TabPage15.Controls.Add(Me.Ex_Door)
        Me.TabPage15.Controls.Add(Me.PanelOptions2)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(284, 349)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Door Panel"
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(114, 234)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(55, 29)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "81"" H"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_Door.Image = CType(resources.GetObject("Ex_Door.Image"), System.Drawing.Image)
        Me.Ex_Door.Location = New System.Drawing.Point(113, 83)
        Me.Ex_Door.Name = "Ex_Door"
        Me.Ex_Door.Size = New System.Drawing.Size(56, 150)
        Me.Ex_Door.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Door.TabIndex = 65
        Me.Ex_Door.TabStop = False
        Me.Ex_Door.Tag = ""
        Me.PanelOptions2.Image = CType(resources.GetObject("PanelOptions2.Image"), System.Drawing.Image)
        Me.PanelOptions2.Location = New System.Drawing.Point(265, 0)
        Me.PanelOptions2.Name = "PanelOptions2"
        Me.PanelOptions2.Size = New System.Drawing.Size(17, 16)
        Me.PanelOptions2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PanelOptions2.TabIndex = 57
        Me.PanelOptions2.TabStop = False
        Me.PanelOptions2.Tag = "2"
        Me.Tab_Page10.Controls.Add(Me.TabPage11)
        Me.Tab_Page10.Location = New System.Drawing.Point(381, 64)
        Me.Tab_Page10.Name = "Tab_Page10"
        Me.Tab_Page10.Padding = New System.Drawing.Point(93, 3)
        Me.Tab_Page10.SelectedIndex = 0
        Me.Tab_Page10.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page10.TabIndex = 50
        Me.Tab_Page10.TabStop = False
        Me.Tab_Page10.Tag = "10"
        Me.TabPage11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage11.Controls.Add(Me.Label156)
        Me.TabPage11.Controls.Add(Me.Label39)
        Me.TabPage11.Controls.Add(Me.Ex_Perforated)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(284, 349)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "Perforated Elements"
        Me.TabPage11.UseVisualStyleBackColor = True
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(98, 9)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(86, 13)
        Me.Label156.TabIndex = 47
        Me.Label156.Text = "Perforated (THF)"
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(53, 78)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(38, 13)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "15""  H"
        Me.Ex_Perforated.Image = CType(resources.GetObject("Ex_Perforated.Image"), System.Drawing.Image)
        Me.Ex_Perforated.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Perforated.Name = "Ex_Perforated"
        Me.Ex_Perforated.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Perforated.TabIndex = 27
        Me.Ex_Perforated.TabStop = False
        Me.Ex_Perforated.Tag = "1"
        Me.Tab_Page12.Controls.Add(Me.TabPage6)
        Me.Tab_Page12.Location = New System.Drawing.Point(381, 64)
        Me.Tab_Page12.Name = "Tab_Page12"
        Me.Tab_Page12.Padding = New System.Drawing.Point(102, 3)
        Me.Tab_Page12.SelectedIndex = 0
        Me.Tab_Page12.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page12.TabIndex = 48
        Me.Tab_Page12.TabStop = False
        Me.Tab_Page12.Tag = "12"
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6.Controls.Add(Me.Label109)
        Me.TabPage6.Controls.Add(Me.Ex_Special6)
        Me.TabPage6.Controls.Add(Me.Label110)
        Me.TabPage6.Controls.Add(Me.Ex_Special5)
        Me.TabPage6.Controls.Add(Me.Label111)
        Me.TabPage6.Controls.Add(Me.Ex_Special4)
        Me.TabPage6.Controls.Add(Me.Label112)
        Me.TabPage6.Controls.Add(Me.Ex_Special3)
        Me.TabPage6.Controls.Add(Me.Label113)
        Me.TabPage6.Controls.Add(Me.Ex_Special2)
        Me.TabPage6.Controls.Add(Me.Label114)
    End Sub

End Class
