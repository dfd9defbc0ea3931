Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.TabPage6.Controls.Add(Me.Ex_Special1)
        Me.TabPage6.Controls.Add(Me.Label115)
        Me.TabPage6.Controls.Add(Me.Ex_Special0)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(284, 349)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "Special Elements"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Location = New System.Drawing.Point(455, 244)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(38, 13)
        Me.Label109.TabIndex = 54
        Me.Label109.Text = "75""  H"
        '
        'Ex_Special6
        '
        Me.Ex_Special6.Image = CType(resources.GetObject("Ex_Special6.Image"), System.Drawing.Image)
        Me.Ex_Special6.Location = New System.Drawing.Point(417, 15)
        Me.Ex_Special6.Name = "Ex_Special6"
        Me.Ex_Special6.Size = New System.Drawing.Size(115, 225)
        Me.Ex_Special6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Special6.TabIndex = 53
        Me.Ex_Special6.TabStop = False
        Me.Ex_Special6.Tag = "6"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Location = New System.Drawing.Point(321, 198)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(38, 13)
        Me.Label110.TabIndex = 52
        Me.Label110.Text = "60""  H"
        '
        'Ex_Special5
        '
        Me.Ex_Special5.Image = CType(resources.GetObject("Ex_Special5.Image"), System.Drawing.Image)
        Me.Ex_Special5.Location = New System.Drawing.Point(283, 15)
        Me.Ex_Special5.Name = "Ex_Special5"
        Me.Ex_Special5.Size = New System.Drawing.Size(115, 180)
        Me.Ex_Special5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Special5.TabIndex = 51
        Me.Ex_Special5.TabStop = False
        Me.Ex_Special5.Tag = "5"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Location = New System.Drawing.Point(187, 300)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(38, 13)
        Me.Label111.TabIndex = 50
        Me.Label111.Text = "45""  H"
        '
        'Ex_Special4
        '
        Me.Ex_Special4.Image = CType(resources.GetObject("Ex_Special4.Image"), System.Drawing.Image)
        Me.Ex_Special4.Location = New System.Drawing.Point(149, 162)
        Me.Ex_Special4.Name = "Ex_Special4"
        Me.Ex_Special4.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Special4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Special4.TabIndex = 49
        Me.Ex_Special4.TabStop = False
        Me.Ex_Special4.Tag = "4"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Location = New System.Drawing.Point(187, 124)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(38, 13)
        Me.Label112.TabIndex = 48
        Me.Label112.Text = "36""  H"
        '
        'Ex_Special3
        '
        Me.Ex_Special3.Image = CType(resources.GetObject("Ex_Special3.Image"), System.Drawing.Image)
        Me.Ex_Special3.Location = New System.Drawing.Point(149, 15)
        Me.Ex_Special3.Name = "Ex_Special3"
        Me.Ex_Special3.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Special3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Special3.TabIndex = 47
        Me.Ex_Special3.TabStop = False
        Me.Ex_Special3.Tag = "3"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Location = New System.Drawing.Point(53, 255)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(38, 13)
        Me.Label113.TabIndex = 46
        Me.Label113.Text = "30""  H"
        '
        'Ex_Special2
        '
        Me.Ex_Special2.Image = CType(resources.GetObject("Ex_Special2.Image"), System.Drawing.Image)
        Me.Ex_Special2.Location = New System.Drawing.Point(15, 162)
        Me.Ex_Special2.Name = "Ex_Special2"
        Me.Ex_Special2.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Special2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Special2.TabIndex = 45
        Me.Ex_Special2.TabStop = False
        Me.Ex_Special2.Tag = "2"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Location = New System.Drawing.Point(53, 123)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(38, 13)
        Me.Label114.TabIndex = 44
        Me.Label114.Text = "15""  H"
        '
        'Ex_Special1
        '
        Me.Ex_Special1.Image = CType(resources.GetObject("Ex_Special1.Image"), System.Drawing.Image)
        Me.Ex_Special1.Location = New System.Drawing.Point(15, 75)
        Me.Ex_Special1.Name = "Ex_Special1"
        Me.Ex_Special1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Special1.TabIndex = 43
        Me.Ex_Special1.TabStop = False
        Me.Ex_Special1.Tag = "1"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Location = New System.Drawing.Point(55, 36)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(35, 13)
        Me.Label115.TabIndex = 42
        Me.Label115.Text = "6""  H "
        '
        'Ex_Special0
        '
        Me.Ex_Special0.Image = CType(resources.GetObject("Ex_Special0.Image"), System.Drawing.Image)
        Me.Ex_Special0.Location = New System.Drawing.Point(15, 15)
        Me.Ex_Special0.Name = "Ex_Special0"
        Me.Ex_Special0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Special0.TabIndex = 41
        Me.Ex_Special0.TabStop = False
        Me.Ex_Special0.Tag = "0"
        '
        'Tab_Page8
        '
        Me.Tab_Page8.Controls.Add(Me.TabPage10)
        Me.Tab_Page8.Controls.Add(Me.TabPage8)
        Me.Tab_Page8.Location = New System.Drawing.Point(381, 64)
        Me.Tab_Page8.Name = "Tab_Page8"
        Me.Tab_Page8.Padding = New System.Drawing.Point(16, 3)
        Me.Tab_Page8.SelectedIndex = 0
        Me.Tab_Page8.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page8.TabIndex = 49
        Me.Tab_Page8.TabStop = False
        Me.Tab_Page8.Tag = "8"
        '
        'TabPage10
        '
        Me.TabPage10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage10.Controls.Add(Me.Label157)
        Me.TabPage10.Controls.Add(Me.Label79)
        Me.TabPage10.Controls.Add(Me.Ex_Architectural6)
        Me.TabPage10.Controls.Add(Me.Label90)
        Me.TabPage10.Controls.Add(Me.Ex_Architectural5)
        Me.TabPage10.Controls.Add(Me.Label82)
        Me.TabPage10.Controls.Add(Me.Ex_Architectural2)
        Me.TabPage10.Controls.Add(Me.Label83)
        Me.TabPage10.Controls.Add(Me.Ex_Architectural1)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(284, 349)
        Me.TabPage10.TabIndex = 2
        Me.TabPage10.Text = "Architectural Perforated"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(63, 9)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(156, 13)
        Me.Label157.TabIndex = 47
        Me.Label157.Text = "Architectural Perforated (TARP)"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Location = New System.Drawing.Point(166, 224)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(85, 13)
        Me.Label79.TabIndex = 34
        Me.Label79.Text = "30"" Square Solo"
        '
        'Ex_Architectural6
        '
        Me.Ex_Architectural6.Image = CType(resources.GetObject("Ex_Architectural6.Image"), System.Drawing.Image)
        Me.Ex_Architectural6.Location = New System.Drawing.Point(151, 132)
        Me.Ex_Architectural6.Name = "Ex_Architectural6"
        Me.Ex_Architectural6.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Architectural6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Architectural6.TabIndex = 33
        Me.Ex_Architectural6.TabStop = False
        Me.Ex_Architectural6.Tag = "2"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Location = New System.Drawing.Point(166, 78)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(85, 13)
        Me.Label90.TabIndex = 32
        Me.Label90.Text = "15"" Square Solo"
        '
        'Ex_Architectural5
        '
        Me.Ex_Architectural5.Image = CType(resources.GetObject("Ex_Architectural5.Image"), System.Drawing.Image)
        Me.Ex_Architectural5.Location = New System.Drawing.Point(151, 31)
        Me.Ex_Architectural5.Name = "Ex_Architectural5"
        Me.Ex_Architectural5.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural5.TabIndex = 31
        Me.Ex_Architectural5.TabStop = False
        Me.Ex_Architectural5.Tag = "1"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Location = New System.Drawing.Point(17, 224)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(110, 13)
        Me.Label82.TabIndex = 30
        Me.Label82.Text = "30"" Square Collective"
        '
        'Ex_Architectural2
        '
        Me.Ex_Architectural2.Image = CType(resources.GetObject("Ex_Architectural2.Image"), System.Drawing.Image)
        Me.Ex_Architectural2.Location = New System.Drawing.Point(15, 132)
        Me.Ex_Architectural2.Name = "Ex_Architectural2"
        Me.Ex_Architectural2.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Architectural2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Architectural2.TabIndex = 29
        Me.Ex_Architectural2.TabStop = False
        Me.Ex_Architectural2.Tag = "2"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Location = New System.Drawing.Point(17, 78)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(110, 13)
        Me.Label83.TabIndex = 28
        Me.Label83.Text = "15"" Square Collective"
        '
        'Ex_Architectural1
        '
        Me.Ex_Architectural1.Image = CType(resources.GetObject("Ex_Architectural1.Image"), System.Drawing.Image)
        Me.Ex_Architectural1.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Architectural1.Name = "Ex_Architectural1"
        Me.Ex_Architectural1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural1.TabIndex = 27
        Me.Ex_Architectural1.TabStop = False
        Me.Ex_Architectural1.Tag = "1"
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8.Controls.Add(Me.Label158)
        Me.TabPage8.Controls.Add(Me.Label91)
        Me.TabPage8.Controls.Add(Me.Label108)
        Me.TabPage8.Controls.Add(Me.Label84)
        Me.TabPage8.Controls.Add(Me.Label85)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural8)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural7)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural4)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural3)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(284, 349)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Architectural Embossed"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(63, 9)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(156, 13)
        Me.Label158.TabIndex = 48
        Me.Label158.Text = "Architectural Embossed (TARE)"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Location = New System.Drawing.Point(166, 224)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(85, 13)
        Me.Label91.TabIndex = 42
        Me.Label91.Text = "30"" Square Solo"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Location = New System.Drawing.Point(166, 78)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(85, 13)
        Me.Label108.TabIndex = 40
        Me.Label108.Text = "15"" Square Solo"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Location = New System.Drawing.Point(17, 224)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(110, 13)
        Me.Label84.TabIndex = 38
        Me.Label84.Text = "30"" Square Collective"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Location = New System.Drawing.Point(17, 78)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(110, 13)
        Me.Label85.TabIndex = 36
        Me.Label85.Text = "15"" Square Collective"
        '
        'Ex_Architectural8
        '
        Me.Ex_Architectural8.Image = CType(resources.GetObject("Ex_Architectural8.Image"), System.Drawing.Image)
        Me.Ex_Architectural8.Location = New System.Drawing.Point(151, 132)
        Me.Ex_Architectural8.Name = "Ex_Architectural8"
        Me.Ex_Architectural8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Architectural8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Architectural8.TabIndex = 41
        Me.Ex_Architectural8.TabStop = False
        Me.Ex_Architectural8.Tag = "2"
        '
        'Ex_Architectural7
        '
        Me.Ex_Architectural7.Image = CType(resources.GetObject("Ex_Architectural7.Image"), System.Drawing.Image)
        Me.Ex_Architectural7.Location = New System.Drawing.Point(151, 31)
        Me.Ex_Architectural7.Name = "Ex_Architectural7"
        Me.Ex_Architectural7.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural7.TabIndex = 39
        Me.Ex_Architectural7.TabStop = False
        Me.Ex_Architectural7.Tag = "1"
        '
        'Ex_Architectural4
        '
        Me.Ex_Architectural4.Image = CType(resources.GetObject("Ex_Architectural4.Image"), System.Drawing.Image)
        Me.Ex_Architectural4.Location = New System.Drawing.Point(15, 132)
        Me.Ex_Architectural4.Name = "Ex_Architectural4"
        Me.Ex_Architectural4.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Architectural4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Architectural4.TabIndex = 37
        Me.Ex_Architectural4.TabStop = False
        Me.Ex_Architectural4.Tag = "2"
        '
        'Ex_Architectural3
        '
        Me.Ex_Architectural3.Image = CType(resources.GetObject("Ex_Architectural3.Image"), System.Drawing.Image)
        Me.Ex_Architectural3.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Architectural3.Name = "Ex_Architectural3"
        Me.Ex_Architectural3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural3.TabIndex = 35
        Me.Ex_Architectural3.TabStop = False
        Me.Ex_Architectural3.Tag = "1"
        '
        'Tab_Page1
        '
        Me.Tab_Page1.Controls.Add(Me.tbAcoustic)
        Me.Tab_Page1.Controls.Add(Me.TabPage4)
        Me.Tab_Page1.Location = New System.Drawing.Point(381, 64)
        Me.Tab_Page1.Name = "Tab_Page1"
        Me.Tab_Page1.Padding = New System.Drawing.Point(26, 3)
        Me.Tab_Page1.SelectedIndex = 0
        Me.Tab_Page1.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page1.TabIndex = 47
        Me.Tab_Page1.TabStop = False
        Me.Tab_Page1.Tag = "1"
        '
        'tbAcoustic
        '
        Me.tbAcoustic.AutoScroll = True
        Me.tbAcoustic.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.tbAcoustic.BackColor = System.Drawing.Color.White
        Me.tbAcoustic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAcoustic.Controls.Add(Me.Label160)
        Me.tbAcoustic.Controls.Add(Me.Label25)
        Me.tbAcoustic.Controls.Add(Me.Ex_Acoustic4)
        Me.tbAcoustic.Controls.Add(Me.Label8)
        Me.tbAcoustic.Controls.Add(Me.Ex_Acoustic1)
        Me.tbAcoustic.Controls.Add(Me.Label2)
        Me.tbAcoustic.Controls.Add(Me.Ex_Acoustic0)
        Me.tbAcoustic.Location = New System.Drawing.Point(4, 22)
        Me.tbAcoustic.Name = "tbAcoustic"
        Me.tbAcoustic.Padding = New System.Windows.Forms.Padding(3)
        Me.tbAcoustic.Size = New System.Drawing.Size(284, 349)
        Me.tbAcoustic.TabIndex = 0
        Me.tbAcoustic.Text = "Acoustic Elements"
        Me.tbAcoustic.ToolTipText = "Acoustic Element"
        Me.tbAcoustic.UseVisualStyleBackColor = True
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(102, 9)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(79, 13)
        Me.Label160.TabIndex = 47
        Me.Label160.Text = "Acoustic (THA)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(53, 308)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(38, 13)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "30""  H"
        '
        'Ex_Acoustic4
        '
        Me.Ex_Acoustic4.Image = CType(resources.GetObject("Ex_Acoustic4.Image"), System.Drawing.Image)
        Me.Ex_Acoustic4.Location = New System.Drawing.Point(15, 214)
        Me.Ex_Acoustic4.Name = "Ex_Acoustic4"
        Me.Ex_Acoustic4.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Acoustic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic4.TabIndex = 27
        Me.Ex_Acoustic4.TabStop = False
        Me.Ex_Acoustic4.Tag = "2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(53, 155)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "15""  H"
        '
        'Ex_Acoustic1
        '
        Me.Ex_Acoustic1.Image = CType(resources.GetObject("Ex_Acoustic1.Image"), System.Drawing.Image)
        Me.Ex_Acoustic1.Location = New System.Drawing.Point(15, 109)
        Me.Ex_Acoustic1.Name = "Ex_Acoustic1"
        Me.Ex_Acoustic1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Acoustic1.TabIndex = 21
        Me.Ex_Acoustic1.TabStop = False
        Me.Ex_Acoustic1.Tag = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(53, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "6""  H "
        '
        'Ex_Acoustic0
        '
        Me.Ex_Acoustic0.Image = CType(resources.GetObject("Ex_Acoustic0.Image"), System.Drawing.Image)
        Me.Ex_Acoustic0.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Acoustic0.Name = "Ex_Acoustic0"
        Me.Ex_Acoustic0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Acoustic0.TabIndex = 0
        Me.Ex_Acoustic0.TabStop = False
        Me.Ex_Acoustic0.Tag = "0"
        '
        'TabPage4
        '
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.Label161)
        Me.TabPage4.Controls.Add(Me.Label46)
        Me.TabPage4.Controls.Add(Me.Ex_Tackable)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(284, 349)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Tackable Elements"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(100, 9)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(82, 13)
        Me.Label161.TabIndex = 48
        Me.Label161.Text = "Tackable (TTA)"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(53, 78)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(38, 13)
        Me.Label46.TabIndex = 46
        Me.Label46.Text = "15""  H"
        '
        'Ex_Tackable
        '
        Me.Ex_Tackable.Image = CType(resources.GetObject("Ex_Tackable.Image"), System.Drawing.Image)
        Me.Ex_Tackable.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Tackable.Name = "Ex_Tackable"
        Me.Ex_Tackable.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Tackable.TabIndex = 45
        Me.Ex_Tackable.TabStop = False
        Me.Ex_Tackable.Tag = "1"
        '
        'Tab_Page6
        '
        Me.Tab_Page6.Controls.Add(Me.TabPage13)
        Me.Tab_Page6.Location = New System.Drawing.Point(381, 64)
        Me.Tab_Page6.Name = "Tab_Page6"
        Me.Tab_Page6.Padding = New System.Drawing.Point(99, 3)
        Me.Tab_Page6.SelectedIndex = 0
        Me.Tab_Page6.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page6.TabIndex = 38
        Me.Tab_Page6.TabStop = False
        Me.Tab_Page6.Tag = "6"
        '
        'TabPage13
        '
        Me.TabPage13.AutoScroll = True
        Me.TabPage13.BackColor = System.Drawing.Color.White
        Me.TabPage13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame6)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame3)
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber3)
        Me.TabPage13.Controls.Add(Me.Label13)
        Me.TabPage13.Controls.Add(Me.Label20)
        Me.TabPage13.Controls.Add(Me.Label16)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame5)
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber6)
        Me.TabPage13.Controls.Add(Me.Label10)
        Me.TabPage13.Controls.Add(Me.Label15)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame4)
        Me.TabPage13.Controls.Add(Me.Label5)
        Me.TabPage13.Controls.Add(Me.lblAddonSep2)
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber4)
        Me.TabPage13.Controls.Add(Me.lblAddOnSep1)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame2)
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber5)
        Me.TabPage13.Controls.Add(Me.Label6)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame1)
        Me.TabPage13.Controls.Add(Me.Label21)
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber2)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame0)
        Me.TabPage13.Controls.Add(Me.Label22)
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber0)
        Me.TabPage13.Controls.Add(Me.lblAddOnNumber1)
        Me.TabPage13.Controls.Add(Me.Label140)
        Me.TabPage13.Controls.Add(Me.Label139)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(284, 349)
        Me.TabPage13.TabIndex = 0
        Me.TabPage13.Text = "Add - On Modules"
        '
        'Ex_AddFrame6
        '
        Me.Ex_AddFrame6.Image = CType(resources.GetObject("Ex_AddFrame6.Image"), System.Drawing.Image)
        Me.Ex_AddFrame6.Location = New System.Drawing.Point(202, 238)
        Me.Ex_AddFrame6.Name = "Ex_AddFrame6"
        Me.Ex_AddFrame6.Size = New System.Drawing.Size(56, 46)
        Me.Ex_AddFrame6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame6.TabIndex = 40
        Me.Ex_AddFrame6.TabStop = False
        Me.Ex_AddFrame6.Tag = "6"
        '
        'Ex_AddFrame3
        '
        Me.Ex_AddFrame3.Image = CType(resources.GetObject("Ex_AddFrame3.Image"), System.Drawing.Image)
        Me.Ex_AddFrame3.Location = New System.Drawing.Point(109, 160)
        Me.Ex_AddFrame3.Name = "Ex_AddFrame3"
        Me.Ex_AddFrame3.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame3.TabIndex = 26
        Me.Ex_AddFrame3.TabStop = False
        Me.Ex_AddFrame3.Tag = "3"
        '
        'lblAddOnNumber3
        '
        Me.lblAddOnNumber3.AutoSize = True
        Me.lblAddOnNumber3.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber3.Location = New System.Drawing.Point(131, 146)
        Me.lblAddOnNumber3.Name = "lblAddOnNumber3"
        Me.lblAddOnNumber3.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber3.TabIndex = 24
        Me.lblAddOnNumber3.Tag = "3"
        Me.lblAddOnNumber3.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(213, 287)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 13)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "30"" H"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(201, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 34)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "TPM42 TPXD"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(108, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 34)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "Lay-In TPXL"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ex_AddFrame5
        '
        Me.Ex_AddFrame5.Image = CType(resources.GetObject("Ex_AddFrame5.Image"), System.Drawing.Image)
        Me.Ex_AddFrame5.Location = New System.Drawing.Point(202, 160)
        Me.Ex_AddFrame5.Name = "Ex_AddFrame5"
        Me.Ex_AddFrame5.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame5.TabIndex = 36
        Me.Ex_AddFrame5.TabStop = False
        Me.Ex_AddFrame5.Tag = "5"
        '
        'lblAddOnNumber6
        '
        Me.lblAddOnNumber6.AutoSize = True
        Me.lblAddOnNumber6.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber6.Location = New System.Drawing.Point(224, 222)
        Me.lblAddOnNumber6.Name = "lblAddOnNumber6"
        Me.lblAddOnNumber6.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber6.TabIndex = 38
        Me.lblAddOnNumber6.Tag = "6"
        Me.lblAddOnNumber6.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(120, 189)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 13)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "15"" H"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(19, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 34)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "Add-on TPX"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Ex_AddFrame4
        '
        Me.Ex_AddFrame4.Image = CType(resources.GetObject("Ex_AddFrame4.Image"), System.Drawing.Image)
        Me.Ex_AddFrame4.Location = New System.Drawing.Point(202, 94)
        Me.Ex_AddFrame4.Name = "Ex_AddFrame4"
        Me.Ex_AddFrame4.Size = New System.Drawing.Size(56, 14)
        Me.Ex_AddFrame4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame4.TabIndex = 32
        Me.Ex_AddFrame4.TabStop = False
        Me.Ex_AddFrame4.Tag = "4"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(16, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(250, 1)
        Me.Label5.TabIndex = 34
        '
        'lblAddonSep2
        '
        Me.lblAddonSep2.BackColor = System.Drawing.Color.DimGray
        Me.lblAddonSep2.Location = New System.Drawing.Point(181, 23)
        Me.lblAddonSep2.Name = "lblAddonSep2"
        Me.lblAddonSep2.Size = New System.Drawing.Size(1, 302)
        Me.lblAddonSep2.TabIndex = 33
        '
        'lblAddOnNumber4
        '
        Me.lblAddOnNumber4.AutoSize = True
        Me.lblAddOnNumber4.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber4.Location = New System.Drawing.Point(224, 78)
        Me.lblAddOnNumber4.Name = "lblAddOnNumber4"
        Me.lblAddOnNumber4.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber4.TabIndex = 37
        Me.lblAddOnNumber4.Tag = "4"
        Me.lblAddOnNumber4.Text = "0"
        '
        'lblAddOnSep1
        '
        Me.lblAddOnSep1.BackColor = System.Drawing.Color.DimGray
        Me.lblAddOnSep1.Location = New System.Drawing.Point(94, 21)
        Me.lblAddOnSep1.Name = "lblAddOnSep1"
        Me.lblAddOnSep1.Size = New System.Drawing.Size(1, 302)
        Me.lblAddOnSep1.TabIndex = 32
        '
        'Ex_AddFrame2
        '
        Me.Ex_AddFrame2.Image = CType(resources.GetObject("Ex_AddFrame2.Image"), System.Drawing.Image)
        Me.Ex_AddFrame2.Location = New System.Drawing.Point(20, 238)
        Me.Ex_AddFrame2.Name = "Ex_AddFrame2"
        Me.Ex_AddFrame2.Size = New System.Drawing.Size(56, 46)
        Me.Ex_AddFrame2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Ex_AddFrame2.TabIndex = 31
        Me.Ex_AddFrame2.TabStop = False
        Me.Ex_AddFrame2.Tag = "2"
        '
        'lblAddOnNumber5
        '
        Me.lblAddOnNumber5.AutoSize = True
        Me.lblAddOnNumber5.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber5.Location = New System.Drawing.Point(224, 146)
        Me.lblAddOnNumber5.Name = "lblAddOnNumber5"
        Me.lblAddOnNumber5.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber5.TabIndex = 33
        Me.lblAddOnNumber5.Tag = "5"
        Me.lblAddOnNumber5.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(31, 287)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "30"" H"
        '
        'Ex_AddFrame1
        '
        Me.Ex_AddFrame1.Image = CType(resources.GetObject("Ex_AddFrame1.Image"), System.Drawing.Image)
        Me.Ex_AddFrame1.Location = New System.Drawing.Point(20, 160)
        Me.Ex_AddFrame1.Name = "Ex_AddFrame1"
        Me.Ex_AddFrame1.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame1.TabIndex = 23
        Me.Ex_AddFrame1.TabStop = False
        Me.Ex_AddFrame1.Tag = "1"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(214, 111)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 13)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "6""  H"
        '
        'lblAddOnNumber2
        '
        Me.lblAddOnNumber2.AutoSize = True
        Me.lblAddOnNumber2.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber2.Location = New System.Drawing.Point(42, 222)
        Me.lblAddOnNumber2.Name = "lblAddOnNumber2"
        Me.lblAddOnNumber2.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber2.TabIndex = 29
        Me.lblAddOnNumber2.Tag = "2"
        Me.lblAddOnNumber2.Text = "0"
        '
        'Ex_AddFrame0
        '
        Me.Ex_AddFrame0.Image = CType(resources.GetObject("Ex_AddFrame0.Image"), System.Drawing.Image)
        Me.Ex_AddFrame0.Location = New System.Drawing.Point(20, 94)
        Me.Ex_AddFrame0.Name = "Ex_AddFrame0"
        Me.Ex_AddFrame0.Size = New System.Drawing.Size(56, 14)
        Me.Ex_AddFrame0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame0.TabIndex = 0
        Me.Ex_AddFrame0.TabStop = False
        Me.Ex_AddFrame0.Tag = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(213, 189)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 13)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "15"" H"
        '
        'lblAddOnNumber0
        '
        Me.lblAddOnNumber0.AutoSize = True
        Me.lblAddOnNumber0.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber0.Location = New System.Drawing.Point(42, 78)
        Me.lblAddOnNumber0.Name = "lblAddOnNumber0"
        Me.lblAddOnNumber0.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber0.TabIndex = 28
        Me.lblAddOnNumber0.Tag = "0"
        Me.lblAddOnNumber0.Text = "0"
        '
        'lblAddOnNumber1
        '
        Me.lblAddOnNumber1.AutoSize = True
        Me.lblAddOnNumber1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber1.Location = New System.Drawing.Point(42, 146)
        Me.lblAddOnNumber1.Name = "lblAddOnNumber1"
        Me.lblAddOnNumber1.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber1.TabIndex = 4
        Me.lblAddOnNumber1.Tag = "1"
        Me.lblAddOnNumber1.Text = "0"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(32, 111)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(32, 13)
        Me.Label140.TabIndex = 19
        Me.Label140.Text = "6""  H"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(31, 189)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(35, 13)
        Me.Label139.TabIndex = 20
        Me.Label139.Text = "15"" H"
        '
        'Tab_Page4
        '
        Me.Tab_Page4.Controls.Add(Me.TabPage23)
        Me.Tab_Page4.Controls.Add(Me.TabPage24)
        Me.Tab_Page4.Controls.Add(Me.TabPage1)
        Me.Tab_Page4.Controls.Add(Me.TabPage3)
        Me.Tab_Page4.Location = New System.Drawing.Point(381, 64)
        Me.Tab_Page4.Name = "Tab_Page4"
        Me.Tab_Page4.Padding = New System.Drawing.Point(13, 3)
        Me.Tab_Page4.SelectedIndex = 0
        Me.Tab_Page4.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page4.TabIndex = 55
        Me.Tab_Page4.TabStop = False
        Me.Tab_Page4.Tag = "4"
        '
        'TabPage23
        '
        Me.TabPage23.AutoScroll = True
        Me.TabPage23.BackColor = System.Drawing.Color.White
        Me.TabPage23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage23.Controls.Add(Me.Label164)
        Me.TabPage23.Controls.Add(Me.Label129)
        Me.TabPage23.Controls.Add(Me.Label130)
        Me.TabPage23.Controls.Add(Me.Label165)
        Me.TabPage23.Controls.Add(Me.Label3)
        Me.TabPage23.Controls.Add(Me.Ex_Power2)
        Me.TabPage23.Controls.Add(Me.Label92)
        Me.TabPage23.Controls.Add(Me.Ex_Power3)
        Me.TabPage23.Controls.Add(Me.Label80)
        Me.TabPage23.Controls.Add(Me.Ex_Power1)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(284, 349)
        Me.TabPage23.TabIndex = 0
        Me.TabPage23.Text = "Fabric"
        Me.TabPage23.ToolTipText = "Power/Communications"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label164.Location = New System.Drawing.Point(60, 182)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(35, 13)
        Me.Label164.TabIndex = 72
        Me.Label164.Text = "TPCA"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label129.Location = New System.Drawing.Point(58, 40)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(35, 13)
        Me.Label129.TabIndex = 71
        Me.Label129.Text = "TPCB"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label130.Location = New System.Drawing.Point(188, 45)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(36, 13)
        Me.Label130.TabIndex = 70
        Me.Label130.Text = "TPCD"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(66, 9)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(151, 13)
        Me.Label165.TabIndex = 69
        Me.Label165.Text = "Fabric Power/Communications"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(187, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "15""  H"
        '
        'Ex_Power2
        '
        Me.Ex_Power2.Image = CType(resources.GetObject("Ex_Power2.Image"), System.Drawing.Image)
        Me.Ex_Power2.Location = New System.Drawing.Point(15, 67)
        Me.Ex_Power2.Name = "Ex_Power2"
        Me.Ex_Power2.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Power2.TabIndex = 25
        Me.Ex_Power2.TabStop = False
        Me.Ex_Power2.Tag = "1"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Location = New System.Drawing.Point(53, 114)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(38, 13)
        Me.Label92.TabIndex = 24
        Me.Label92.Text = "15""  H"
        '
        'Ex_Power3
        '
        Me.Ex_Power3.Image = CType(resources.GetObject("Ex_Power3.Image"), System.Drawing.Image)
        Me.Ex_Power3.Location = New System.Drawing.Point(149, 67)
        Me.Ex_Power3.Name = "Ex_Power3"
        Me.Ex_Power3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Power3.TabIndex = 23
        Me.Ex_Power3.TabStop = False
        Me.Ex_Power3.Tag = "1"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Location = New System.Drawing.Point(53, 253)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(38, 13)
        Me.Label80.TabIndex = 22
        Me.Label80.Text = "15""  H"
        '
        'Ex_Power1
        '
        Me.Ex_Power1.Image = CType(resources.GetObject("Ex_Power1.Image"), System.Drawing.Image)
        Me.Ex_Power1.Location = New System.Drawing.Point(15, 205)
        Me.Ex_Power1.Name = "Ex_Power1"
        Me.Ex_Power1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Power1.TabIndex = 21
        Me.Ex_Power1.TabStop = False
        Me.Ex_Power1.Tag = "1"
        '
        'TabPage24
        '
        Me.TabPage24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage24.Controls.Add(Me.Label126)
        Me.TabPage24.Controls.Add(Me.Label128)
        Me.TabPage24.Controls.Add(Me.Label168)
        Me.TabPage24.Controls.Add(Me.Label93)
        Me.TabPage24.Controls.Add(Me.Label81)
        Me.TabPage24.Controls.Add(Me.Ex_Power5)
        Me.TabPage24.Controls.Add(Me.Ex_Power4)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(284, 349)
        Me.TabPage24.TabIndex = 1
        Me.TabPage24.Text = "Wood"
        Me.TabPage24.ToolTipText = "Power/Communications - Square Profile"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label126.Location = New System.Drawing.Point(186, 40)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(41, 13)
        Me.Label126.TabIndex = 73
        Me.Label126.Text = "TFECB"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label128.Location = New System.Drawing.Point(52, 40)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(41, 13)
        Me.Label128.TabIndex = 72
        Me.Label128.Text = "TFECA"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(66, 9)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(151, 13)
        Me.Label168.TabIndex = 71
        Me.Label168.Text = "Wood Power/Communications"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Location = New System.Drawing.Point(187, 114)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(38, 13)
        Me.Label93.TabIndex = 24
        Me.Label93.Text = "15""  H"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Location = New System.Drawing.Point(53, 114)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(38, 13)
        Me.Label81.TabIndex = 22
        Me.Label81.Text = "15""  H"
        '
        'Ex_Power5
        '
        Me.Ex_Power5.Image = CType(resources.GetObject("Ex_Power5.Image"), System.Drawing.Image)
        Me.Ex_Power5.Location = New System.Drawing.Point(149, 67)
        Me.Ex_Power5.Name = "Ex_Power5"
        Me.Ex_Power5.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Power5.TabIndex = 23
        Me.Ex_Power5.TabStop = False
        Me.Ex_Power5.Tag = "1"
        '
        'Ex_Power4
        '
        Me.Ex_Power4.Image = CType(resources.GetObject("Ex_Power4.Image"), System.Drawing.Image)
        Me.Ex_Power4.Location = New System.Drawing.Point(15, 67)
        Me.Ex_Power4.Name = "Ex_Power4"
        Me.Ex_Power4.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Power4.TabIndex = 21
        Me.Ex_Power4.TabStop = False
        Me.Ex_Power4.Tag = "1"
        '
        'TabPage1
        '
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Label167)
        Me.TabPage1.Controls.Add(Me.Label122)
    End Sub

End Class
