Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(147, 231)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(36, 14)
        Me.Label21.TabIndex = 94
        Me.Label21.Text = "51""  H"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(213, 231)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(36, 14)
        Me.Label22.TabIndex = 93
        Me.Label22.Text = "66""  H"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_FlushDblWindow0
        '
        Me.Ex_FlushDblWindow0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_FlushDblWindow0.Image = CType(resources.GetObject("Ex_FlushDblWindow0.Image"), System.Drawing.Image)
        Me.Ex_FlushDblWindow0.Location = New System.Drawing.Point(15, 170)
        Me.Ex_FlushDblWindow0.Name = "Ex_FlushDblWindow0"
        Me.Ex_FlushDblWindow0.Size = New System.Drawing.Size(56, 55)
        Me.Ex_FlushDblWindow0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_FlushDblWindow0.TabIndex = 92
        Me.Ex_FlushDblWindow0.TabStop = False
        Me.Ex_FlushDblWindow0.Tag = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(15, 231)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(36, 14)
        Me.Label23.TabIndex = 91
        Me.Label23.Text = "29""  H"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_FlushDblWindow2
        '
        Me.Ex_FlushDblWindow2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_FlushDblWindow2.Image = CType(resources.GetObject("Ex_FlushDblWindow2.Image"), System.Drawing.Image)
        Me.Ex_FlushDblWindow2.Location = New System.Drawing.Point(147, 124)
        Me.Ex_FlushDblWindow2.Name = "Ex_FlushDblWindow2"
        Me.Ex_FlushDblWindow2.Size = New System.Drawing.Size(56, 101)
        Me.Ex_FlushDblWindow2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_FlushDblWindow2.TabIndex = 96
        Me.Ex_FlushDblWindow2.TabStop = False
        Me.Ex_FlushDblWindow2.Tag = "2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(39, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(206, 13)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "Flush Full-Height Window - Double Glazed"
        '
        'Tab_Page1
        '
        Me.Tab_Page1.Controls.Add(Me.TabPage4)
        Me.Tab_Page1.Controls.Add(Me.TabPage19)
        Me.Tab_Page1.Location = New System.Drawing.Point(326, 61)
        Me.Tab_Page1.Name = "Tab_Page1"
        Me.Tab_Page1.Padding = New System.Drawing.Point(39, 3)
        Me.Tab_Page1.SelectedIndex = 0
        Me.Tab_Page1.Size = New System.Drawing.Size(290, 375)
        Me.Tab_Page1.TabIndex = 82
        Me.Tab_Page1.TabStop = False
        Me.Tab_Page1.Tag = "1"
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.Label148)
        Me.TabPage4.Controls.Add(Me.Label149)
        Me.TabPage4.Controls.Add(Me.Label150)
        Me.TabPage4.Controls.Add(Me.Label151)
        Me.TabPage4.Controls.Add(Me.Label152)
        Me.TabPage4.Controls.Add(Me.Label153)
        Me.TabPage4.Controls.Add(Me.Ex_TackD6)
        Me.TabPage4.Controls.Add(Me.Ex_TackD5)
        Me.TabPage4.Controls.Add(Me.Ex_TackD4)
        Me.TabPage4.Controls.Add(Me.Ex_TackD3)
        Me.TabPage4.Controls.Add(Me.Ex_TackD2)
        Me.TabPage4.Controls.Add(Me.Ex_TackD1)
        Me.TabPage4.Controls.Add(Me.Ex_TackD0)
        Me.TabPage4.Controls.Add(Me.Label155)
        Me.TabPage4.Controls.Add(Me.Label83)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(282, 349)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Framed Tackable"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Location = New System.Drawing.Point(48, 143)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(41, 13)
        Me.Label148.TabIndex = 167
        Me.Label148.Text = "13""  H "
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Location = New System.Drawing.Point(48, 208)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(41, 13)
        Me.Label149.TabIndex = 166
        Me.Label149.Text = "15""  H "
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Location = New System.Drawing.Point(48, 294)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(41, 13)
        Me.Label150.TabIndex = 165
        Me.Label150.Text = "22""  H "
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Location = New System.Drawing.Point(48, 386)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(41, 13)
        Me.Label151.TabIndex = 164
        Me.Label151.Text = "24""  H "
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Location = New System.Drawing.Point(178, 387)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(41, 13)
        Me.Label152.TabIndex = 163
        Me.Label152.Text = "37""  H "
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Location = New System.Drawing.Point(178, 147)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(41, 13)
        Me.Label153.TabIndex = 162
        Me.Label153.Text = "30""  H "
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Location = New System.Drawing.Point(51, 84)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(35, 13)
        Me.Label155.TabIndex = 150
        Me.Label155.Text = "9""  H "
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Location = New System.Drawing.Point(61, 18)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(145, 13)
        Me.Label83.TabIndex = 83
        Me.Label83.Text = "Framed Tackable (UNEUTR)"
        '
        'TabPage19
        '
        Me.TabPage19.AutoScroll = True
        Me.TabPage19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage19.Controls.Add(Me.Label135)
        Me.TabPage19.Controls.Add(Me.Label137)
        Me.TabPage19.Controls.Add(Me.Label138)
        Me.TabPage19.Controls.Add(Me.Label139)
        Me.TabPage19.Controls.Add(Me.Label140)
        Me.TabPage19.Controls.Add(Me.Label141)
        Me.TabPage19.Controls.Add(Me.Label142)
        Me.TabPage19.Controls.Add(Me.Label143)
        Me.TabPage19.Controls.Add(Me.Label144)
        Me.TabPage19.Controls.Add(Me.Label145)
        Me.TabPage19.Controls.Add(Me.Label136)
        Me.TabPage19.Controls.Add(Me.Ex_TackL9)
        Me.TabPage19.Controls.Add(Me.Ex_TackL8)
        Me.TabPage19.Controls.Add(Me.Ex_TackL7)
        Me.TabPage19.Controls.Add(Me.Ex_TackL6)
        Me.TabPage19.Controls.Add(Me.Ex_TackL5)
        Me.TabPage19.Controls.Add(Me.Ex_TackL4)
        Me.TabPage19.Controls.Add(Me.Ex_TackL3)
        Me.TabPage19.Controls.Add(Me.Ex_TackL2)
        Me.TabPage19.Controls.Add(Me.Ex_TackL1)
        Me.TabPage19.Controls.Add(Me.Ex_TackL0)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(282, 349)
        Me.TabPage19.TabIndex = 2
        Me.TabPage19.Text = "Tackable"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Location = New System.Drawing.Point(51, 75)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(35, 13)
        Me.Label135.TabIndex = 169
        Me.Label135.Text = "6""  H "
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Location = New System.Drawing.Point(51, 118)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(35, 13)
        Me.Label137.TabIndex = 168
        Me.Label137.Text = "7""  H "
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Location = New System.Drawing.Point(48, 228)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(41, 13)
        Me.Label138.TabIndex = 167
        Me.Label138.Text = "13""  H "
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Location = New System.Drawing.Point(48, 295)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(41, 13)
        Me.Label139.TabIndex = 166
        Me.Label139.Text = "15""  H "
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Location = New System.Drawing.Point(48, 383)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(41, 13)
        Me.Label140.TabIndex = 165
        Me.Label140.Text = "22""  H "
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Location = New System.Drawing.Point(48, 477)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(41, 13)
        Me.Label141.TabIndex = 164
        Me.Label141.Text = "24""  H "
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Location = New System.Drawing.Point(178, 477)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(41, 13)
        Me.Label142.TabIndex = 163
        Me.Label142.Text = "37""  H "
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Location = New System.Drawing.Point(178, 298)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(41, 13)
        Me.Label143.TabIndex = 162
        Me.Label143.Text = "30""  H "
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Location = New System.Drawing.Point(178, 141)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(41, 13)
        Me.Label144.TabIndex = 161
        Me.Label144.Text = "28""  H "
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Location = New System.Drawing.Point(51, 167)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(35, 13)
        Me.Label145.TabIndex = 150
        Me.Label145.Text = "9""  H "
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Location = New System.Drawing.Point(85, 18)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(96, 13)
        Me.Label136.TabIndex = 83
        Me.Label136.Text = "Tackable (UNELF)"
        '
        'Tab_Page2
        '
        Me.Tab_Page2.Controls.Add(Me.TabPage10)
        Me.Tab_Page2.Controls.Add(Me.TabPage16)
        Me.Tab_Page2.Location = New System.Drawing.Point(326, 61)
        Me.Tab_Page2.Name = "Tab_Page2"
        Me.Tab_Page2.Padding = New System.Drawing.Point(19, 3)
        Me.Tab_Page2.SelectedIndex = 0
        Me.Tab_Page2.Size = New System.Drawing.Size(290, 375)
        Me.Tab_Page2.TabIndex = 94
        Me.Tab_Page2.TabStop = False
        Me.Tab_Page2.Tag = "2"
        '
        'TabPage10
        '
        Me.TabPage10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage10.Controls.Add(Me.Label195)
        Me.TabPage10.Controls.Add(Me.Ex_AccessoryD0)
        Me.TabPage10.Controls.Add(Me.Label91)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(282, 349)
        Me.TabPage10.TabIndex = 1
        Me.TabPage10.Text = "Accessory  Clip Mount"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Location = New System.Drawing.Point(124, 66)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(35, 13)
        Me.Label195.TabIndex = 195
        Me.Label195.Text = "6""  H "
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Location = New System.Drawing.Point(86, 18)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(111, 13)
        Me.Label91.TabIndex = 30
        Me.Label91.Text = "Accessory (UNEUAR)"
        '
        'TabPage16
        '
        Me.TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage16.Controls.Add(Me.Label192)
        Me.TabPage16.Controls.Add(Me.Label193)
        Me.TabPage16.Controls.Add(Me.Label194)
        Me.TabPage16.Controls.Add(Me.Label90)
        Me.TabPage16.Controls.Add(Me.Ex_AccessoryL2)
        Me.TabPage16.Controls.Add(Me.Ex_AccessoryL1)
        Me.TabPage16.Controls.Add(Me.Ex_AccessoryL0)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.TabPage16.Size = New System.Drawing.Size(282, 349)
        Me.TabPage16.TabIndex = 2
        Me.TabPage16.Text = "Accessory Slot Mount"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Location = New System.Drawing.Point(124, 66)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(35, 13)
        Me.Label192.TabIndex = 195
        Me.Label192.Text = "6""  H "
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Location = New System.Drawing.Point(121, 126)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(41, 13)
        Me.Label193.TabIndex = 194
        Me.Label193.Text = "13""  H "
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Location = New System.Drawing.Point(121, 193)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(41, 13)
        Me.Label194.TabIndex = 193
        Me.Label194.Text = "15""  H "
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Location = New System.Drawing.Point(91, 18)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(101, 13)
        Me.Label90.TabIndex = 31
        Me.Label90.Text = "Accessory (UNELA)"
        '
        'Ex_IntPowerComm
        '
        Me.Ex_IntPowerComm.Controls.Add(Me.TabPage3)
        Me.Ex_IntPowerComm.Controls.Add(Me.TabPage1)
        Me.Ex_IntPowerComm.Location = New System.Drawing.Point(326, 61)
        Me.Ex_IntPowerComm.Name = "Ex_IntPowerComm"
        Me.Ex_IntPowerComm.Padding = New System.Drawing.Point(10, 3)
        Me.Ex_IntPowerComm.SelectedIndex = 0
        Me.Ex_IntPowerComm.Size = New System.Drawing.Size(290, 375)
        Me.Ex_IntPowerComm.TabIndex = 90
        Me.Ex_IntPowerComm.TabStop = False
        Me.Ex_IntPowerComm.Tag = "4"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.Ex_TackPowerL4)
        Me.TabPage3.Controls.Add(Me.Ex_TackPowerL3)
        Me.TabPage3.Controls.Add(Me.Ex_TackPowerL2)
        Me.TabPage3.Controls.Add(Me.Ex_TackPowerL1)
        Me.TabPage3.Controls.Add(Me.Ex_TackPowerL0)
        Me.TabPage3.Controls.Add(Me.Label99)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(282, 349)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Tackable - Power/Comm"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(51, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 198
        Me.Label5.Text = "7""  H "
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(48, 177)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(41, 13)
        Me.Label40.TabIndex = 197
        Me.Label40.Text = "13""  H "
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(48, 303)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(41, 13)
        Me.Label41.TabIndex = 196
        Me.Label41.Text = "22""  H "
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Location = New System.Drawing.Point(178, 303)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(41, 13)
        Me.Label56.TabIndex = 195
        Me.Label56.Text = "37""  H "
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Location = New System.Drawing.Point(178, 141)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(41, 13)
        Me.Label59.TabIndex = 194
        Me.Label59.Text = "28""  H "
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Location = New System.Drawing.Point(28, 18)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(224, 13)
        Me.Label99.TabIndex = 47
        Me.Label99.Text = "Tackable - Power/Communications (UNELCF)"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label78)
        Me.TabPage1.Controls.Add(Me.Label89)
        Me.TabPage1.Controls.Add(Me.Label94)
        Me.TabPage1.Controls.Add(Me.Label98)
        Me.TabPage1.Controls.Add(Me.Ex_TackPowerIntL4)
        Me.TabPage1.Controls.Add(Me.Ex_TackPowerIntL3)
        Me.TabPage1.Controls.Add(Me.Ex_TackPowerIntL2)
        Me.TabPage1.Controls.Add(Me.Ex_TackPowerIntL1)
        Me.TabPage1.Controls.Add(Me.Ex_TackPowerIntL0)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(282, 349)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "International Power/Comm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(51, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 208
        Me.Label7.Text = "7""  H "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(48, 177)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 13)
        Me.Label9.TabIndex = 207
        Me.Label9.Text = "13""  H "
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Location = New System.Drawing.Point(48, 303)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(41, 13)
        Me.Label78.TabIndex = 206
        Me.Label78.Text = "22""  H "
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Location = New System.Drawing.Point(178, 303)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(41, 13)
        Me.Label89.TabIndex = 205
        Me.Label89.Text = "37""  H "
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Location = New System.Drawing.Point(178, 141)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(41, 13)
        Me.Label94.TabIndex = 204
        Me.Label94.Text = "28""  H "
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Location = New System.Drawing.Point(0, 18)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(281, 13)
        Me.Label98.TabIndex = 41
        Me.Label98.Text = "Tackable - International Power/Communications (UNELIF)"
        '
        'Tab_Page6
        '
        Me.Tab_Page6.Controls.Add(Me.TabPage11)
        Me.Tab_Page6.Controls.Add(Me.TabPage17)
        Me.Tab_Page6.ItemSize = New System.Drawing.Size(146, 18)
        Me.Tab_Page6.Location = New System.Drawing.Point(326, 61)
        Me.Tab_Page6.Name = "Tab_Page6"
        Me.Tab_Page6.Padding = New System.Drawing.Point(0, 0)
        Me.Tab_Page6.SelectedIndex = 0
        Me.Tab_Page6.Size = New System.Drawing.Size(290, 375)
        Me.Tab_Page6.TabIndex = 85
        Me.Tab_Page6.TabStop = False
        Me.Tab_Page6.Tag = "6"
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.White
        Me.TabPage11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage11.Controls.Add(Me.Label61)
        Me.TabPage11.Controls.Add(Me.Label80)
        Me.TabPage11.Controls.Add(Me.Label82)
        Me.TabPage11.Controls.Add(Me.Label95)
        Me.TabPage11.Controls.Add(Me.Label196)
        Me.TabPage11.Controls.Add(Me.Ex_SolidPowerD4)
        Me.TabPage11.Controls.Add(Me.Ex_SolidPowerD3)
        Me.TabPage11.Controls.Add(Me.Ex_SolidPowerD2)
        Me.TabPage11.Controls.Add(Me.Ex_SolidPowerD1)
        Me.TabPage11.Controls.Add(Me.Ex_SolidPowerD0)
        Me.TabPage11.Controls.Add(Me.Label197)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(282, 349)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "Solid Fascia - Power/Comm"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Location = New System.Drawing.Point(51, 78)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(35, 13)
        Me.Label61.TabIndex = 219
        Me.Label61.Text = "7""  H "
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Location = New System.Drawing.Point(48, 177)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(41, 13)
        Me.Label80.TabIndex = 218
        Me.Label80.Text = "13""  H "
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Location = New System.Drawing.Point(48, 303)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(41, 13)
        Me.Label82.TabIndex = 217
        Me.Label82.Text = "22""  H "
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Location = New System.Drawing.Point(178, 303)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(41, 13)
        Me.Label95.TabIndex = 216
        Me.Label95.Text = "37""  H "
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Location = New System.Drawing.Point(178, 141)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(41, 13)
        Me.Label196.TabIndex = 215
        Me.Label196.Text = "28""  H "
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.BackColor = System.Drawing.Color.Transparent
        Me.Label197.Location = New System.Drawing.Point(43, 18)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(196, 13)
        Me.Label197.TabIndex = 209
        Me.Label197.Text = "Solid - Power/Communications (UNECL)"
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.White
        Me.TabPage17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage17.Controls.Add(Me.Label62)
        Me.TabPage17.Controls.Add(Me.Label85)
        Me.TabPage17.Controls.Add(Me.Label86)
        Me.TabPage17.Controls.Add(Me.Label198)
        Me.TabPage17.Controls.Add(Me.Label199)
        Me.TabPage17.Controls.Add(Me.Label200)
        Me.TabPage17.Controls.Add(Me.Ex_SolidPowerIntD4)
        Me.TabPage17.Controls.Add(Me.Ex_SolidPowerIntD3)
        Me.TabPage17.Controls.Add(Me.Ex_SolidPowerIntD2)
        Me.TabPage17.Controls.Add(Me.Ex_SolidPowerIntD1)
        Me.TabPage17.Controls.Add(Me.Ex_SolidPowerIntD0)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(282, 349)
        Me.TabPage17.TabIndex = 2
        Me.TabPage17.Text = "International Power/Comm"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Location = New System.Drawing.Point(51, 78)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(35, 13)
        Me.Label62.TabIndex = 219
        Me.Label62.Text = "7""  H "
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Location = New System.Drawing.Point(48, 177)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(41, 13)
        Me.Label85.TabIndex = 218
        Me.Label85.Text = "13""  H "
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(48, 303)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(41, 13)
        Me.Label86.TabIndex = 217
        Me.Label86.Text = "22""  H "
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Location = New System.Drawing.Point(178, 303)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(41, 13)
        Me.Label198.TabIndex = 216
        Me.Label198.Text = "37""  H "
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Location = New System.Drawing.Point(178, 141)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(41, 13)
        Me.Label199.TabIndex = 215
        Me.Label199.Text = "28""  H "
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.Location = New System.Drawing.Point(14, 18)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(253, 13)
        Me.Label200.TabIndex = 209
        Me.Label200.Text = "Solid - International Power/Communications (UNEIL)"
        '
        'Tab_Page12
        '
        Me.Tab_Page12.Controls.Add(Me.TabPage6)
        Me.Tab_Page12.ItemSize = New System.Drawing.Size(200, 18)
        Me.Tab_Page12.Location = New System.Drawing.Point(326, 61)
        Me.Tab_Page12.Name = "Tab_Page12"
        Me.Tab_Page12.Padding = New System.Drawing.Point(96, 3)
        Me.Tab_Page12.SelectedIndex = 0
        Me.Tab_Page12.Size = New System.Drawing.Size(290, 375)
        Me.Tab_Page12.TabIndex = 83
        Me.Tab_Page12.TabStop = False
        Me.Tab_Page12.Tag = "12"
        '
        'TabPage6
        '
        Me.TabPage6.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6.Controls.Add(Me.Label113)
        Me.TabPage6.Controls.Add(Me.Label112)
        Me.TabPage6.Controls.Add(Me.Ex_MBaseFeedL0)
        Me.TabPage6.Controls.Add(Me.Label158)
        Me.TabPage6.Controls.Add(Me.Label111)
        Me.TabPage6.Controls.Add(Me.Ex_FBaseFeedL0)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(282, 349)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "Base Feed - Facias"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Location = New System.Drawing.Point(140, 18)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(87, 13)
        Me.Label113.TabIndex = 193
        Me.Label113.Text = "Metal Base Feed"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Location = New System.Drawing.Point(181, 75)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(35, 13)
        Me.Label112.TabIndex = 192
        Me.Label112.Text = "6""  H "
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Location = New System.Drawing.Point(10, 18)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(90, 13)
        Me.Label158.TabIndex = 190
        Me.Label158.Text = "Fabric Base Feed"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Location = New System.Drawing.Point(51, 75)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(35, 13)
        Me.Label111.TabIndex = 189
        Me.Label111.Text = "6""  H "
        '
        'TDIPAD0
        '
        Me.TDIPAD0.ACADColor = "999"
        Me.TDIPAD0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TDIPAD0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TDIPAD0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TDIPAD0.Caption = "Tackable"
        Me.TDIPAD0.Complete = False
        Me.TDIPAD0.ContextMenuStrip = Me.mnuPopupTile
        Me.TDIPAD0.Imported = False
        Me.TDIPAD0.Index = 0
        Me.TDIPAD0.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.TDIPAD0.Level = 0
        Me.TDIPAD0.Location = New System.Drawing.Point(61, 566)
        Me.TDIPAD0.Name = "TDIPAD0"
        Me.TDIPAD0.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.TDIPAD0.PartNumber = Nothing
        Me.TDIPAD0.Picture = Nothing
        Me.TDIPAD0.Place_Type = TDIPAD.TileTypes.None_PT
        Me.TDIPAD0.Placeable = DragButton.PlacementConstants.Place_Default
        Me.TDIPAD0.Placed = False
        Me.TDIPAD0.PlacedLeft = 0
        Me.TDIPAD0.PlacedLevel = 0
        Me.TDIPAD0.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.TDIPAD0.PlacedTop = 0
        Me.TDIPAD0.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.TDIPAD0.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.TDIPAD0.Size = New System.Drawing.Size(116, 18)
        Me.TDIPAD0.StackOnLevel = 0
        Me.TDIPAD0.TabIndex = 155
        Me.TDIPAD0.Tag = "Fabric"
        Me.TDIPAD0.TileBottom = 0
        Me.TDIPAD0.TileHeight = TDIPAD.TileHeights.TH_6
        Me.TDIPAD0.Type = TDIPAD.TileTypes.TackableD
        Me.TDIPAD0.VeritcalPosition = 0
        Me.TDIPAD0.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.TDIPAD0.Visible = False
        Me.TDIPAD0.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Tdipad13
        '
        Me.Tdipad13.ACADColor = "999"
        Me.Tdipad13.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tdipad13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Tdipad13.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tdipad13.Caption = "Tackable"
        Me.Tdipad13.Complete = False
        Me.Tdipad13.ContextMenuStrip = Me.mnuPopupTile
        Me.Tdipad13.Imported = False
        Me.Tdipad13.Index = 0
        Me.Tdipad13.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Tdipad13.Level = 0
        Me.Tdipad13.Location = New System.Drawing.Point(61, 566)
        Me.Tdipad13.Name = "Tdipad13"
        Me.Tdipad13.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Tdipad13.PartNumber = Nothing
        Me.Tdipad13.Picture = Nothing
        Me.Tdipad13.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Tdipad13.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Tdipad13.Placed = False
        Me.Tdipad13.PlacedLeft = 0
        Me.Tdipad13.PlacedLevel = 0
        Me.Tdipad13.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Tdipad13.PlacedTop = 0
        Me.Tdipad13.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Tdipad13.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Tdipad13.Size = New System.Drawing.Size(116, 18)
        Me.Tdipad13.StackOnLevel = 0
        Me.Tdipad13.TabIndex = 154
        Me.Tdipad13.Tag = "Fabric"
        Me.Tdipad13.TileBottom = 0
        Me.Tdipad13.TileHeight = TDIPAD.TileHeights.TH_6
        Me.Tdipad13.Type = TDIPAD.TileTypes.TackableD
        Me.Tdipad13.VeritcalPosition = 0
        Me.Tdipad13.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Tdipad13.Visible = False
        Me.Tdipad13.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Tdipad14
        '
        Me.Tdipad14.ACADColor = "999"
        Me.Tdipad14.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tdipad14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Tdipad14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tdipad14.Caption = "Tackable"
        Me.Tdipad14.Complete = False
        Me.Tdipad14.ContextMenuStrip = Me.mnuPopupTile
        Me.Tdipad14.Imported = False
        Me.Tdipad14.Index = 0
        Me.Tdipad14.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Tdipad14.Level = 0
        Me.Tdipad14.Location = New System.Drawing.Point(61, 566)
        Me.Tdipad14.Name = "Tdipad14"
        Me.Tdipad14.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Tdipad14.PartNumber = Nothing
        Me.Tdipad14.Picture = Nothing
        Me.Tdipad14.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Tdipad14.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Tdipad14.Placed = False
        Me.Tdipad14.PlacedLeft = 0
        Me.Tdipad14.PlacedLevel = 0
        Me.Tdipad14.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Tdipad14.PlacedTop = 0
        Me.Tdipad14.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Tdipad14.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Tdipad14.Size = New System.Drawing.Size(116, 18)
        Me.Tdipad14.StackOnLevel = 0
        Me.Tdipad14.TabIndex = 153
        Me.Tdipad14.Tag = "Fabric"
        Me.Tdipad14.TileBottom = 0
        Me.Tdipad14.TileHeight = TDIPAD.TileHeights.TH_6
        Me.Tdipad14.Type = TDIPAD.TileTypes.TackableD
        Me.Tdipad14.VeritcalPosition = 0
        Me.Tdipad14.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Tdipad14.Visible = False
        Me.Tdipad14.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Tdipad9
        '
        Me.Tdipad9.ACADColor = "999"
        Me.Tdipad9.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tdipad9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Tdipad9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tdipad9.Caption = "Tackable"
        Me.Tdipad9.Complete = False
        Me.Tdipad9.ContextMenuStrip = Me.mnuPopupTile
        Me.Tdipad9.Imported = False
        Me.Tdipad9.Index = 0
        Me.Tdipad9.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Tdipad9.Level = 0
        Me.Tdipad9.Location = New System.Drawing.Point(61, 566)
        Me.Tdipad9.Name = "Tdipad9"
        Me.Tdipad9.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Tdipad9.PartNumber = Nothing
        Me.Tdipad9.Picture = Nothing
        Me.Tdipad9.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Tdipad9.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Tdipad9.Placed = False
        Me.Tdipad9.PlacedLeft = 0
        Me.Tdipad9.PlacedLevel = 0
        Me.Tdipad9.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Tdipad9.PlacedTop = 0
        Me.Tdipad9.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Tdipad9.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Tdipad9.Size = New System.Drawing.Size(116, 18)
        Me.Tdipad9.StackOnLevel = 0
        Me.Tdipad9.TabIndex = 152
        Me.Tdipad9.Tag = "Fabric"
        Me.Tdipad9.TileBottom = 0
        Me.Tdipad9.TileHeight = TDIPAD.TileHeights.TH_6
        Me.Tdipad9.Type = TDIPAD.TileTypes.TackableD
        Me.Tdipad9.VeritcalPosition = 0
        Me.Tdipad9.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Tdipad9.Visible = False
        Me.Tdipad9.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Tdipad10
        '
        Me.Tdipad10.ACADColor = "999"
        Me.Tdipad10.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tdipad10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Tdipad10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tdipad10.Caption = "Tackable"
        Me.Tdipad10.Complete = False
        Me.Tdipad10.ContextMenuStrip = Me.mnuPopupTile
        Me.Tdipad10.Imported = False
        Me.Tdipad10.Index = 0
        Me.Tdipad10.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Tdipad10.Level = 0
        Me.Tdipad10.Location = New System.Drawing.Point(61, 566)
        Me.Tdipad10.Name = "Tdipad10"
        Me.Tdipad10.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Tdipad10.PartNumber = Nothing
        Me.Tdipad10.Picture = Nothing
        Me.Tdipad10.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Tdipad10.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Tdipad10.Placed = False
        Me.Tdipad10.PlacedLeft = 0
        Me.Tdipad10.PlacedLevel = 0
        Me.Tdipad10.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Tdipad10.PlacedTop = 0
        Me.Tdipad10.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Tdipad10.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Tdipad10.Size = New System.Drawing.Size(116, 18)
        Me.Tdipad10.StackOnLevel = 0
        Me.Tdipad10.TabIndex = 151
        Me.Tdipad10.Tag = "Fabric"
        Me.Tdipad10.TileBottom = 0
        Me.Tdipad10.TileHeight = TDIPAD.TileHeights.TH_6
        Me.Tdipad10.Type = TDIPAD.TileTypes.TackableD
        Me.Tdipad10.VeritcalPosition = 0
        Me.Tdipad10.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Tdipad10.Visible = False
        Me.Tdipad10.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Tdipad11
        '
        Me.Tdipad11.ACADColor = "999"
        Me.Tdipad11.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tdipad11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Tdipad11.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tdipad11.Caption = "Tackable"
        Me.Tdipad11.Complete = False
        Me.Tdipad11.ContextMenuStrip = Me.mnuPopupTile
        Me.Tdipad11.Imported = False
        Me.Tdipad11.Index = 0
        Me.Tdipad11.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Tdipad11.Level = 0
        Me.Tdipad11.Location = New System.Drawing.Point(61, 566)
        Me.Tdipad11.Name = "Tdipad11"
        Me.Tdipad11.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Tdipad11.PartNumber = Nothing
        Me.Tdipad11.Picture = Nothing
        Me.Tdipad11.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Tdipad11.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Tdipad11.Placed = False
        Me.Tdipad11.PlacedLeft = 0
        Me.Tdipad11.PlacedLevel = 0
        Me.Tdipad11.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
    End Sub

End Class
