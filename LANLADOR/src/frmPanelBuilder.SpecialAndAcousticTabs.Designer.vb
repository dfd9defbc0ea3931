Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))

        '
        'Label102
        '
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Location = New System.Drawing.Point(203, 222)
        Me.Label102.Name = "Label102"
        Me.Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label102.Size = New System.Drawing.Size(55, 29)
        Me.Label102.TabIndex = 88
        Me.Label102.Text = "81"" H"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_BaseFrame_S_4
        '
        Me.Ex_BaseFrame_S_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_S_4.Image = CType(resources.GetObject("Ex_BaseFrame_S_4.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S_4.Location = New System.Drawing.Point(144, 118)
        Me.Ex_BaseFrame_S_4.Name = "Ex_BaseFrame_S_4"
        Me.Ex_BaseFrame_S_4.Size = New System.Drawing.Size(56, 102)
        Me.Ex_BaseFrame_S_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_BaseFrame_S_4.TabIndex = 87
        Me.Ex_BaseFrame_S_4.TabStop = False
        Me.Ex_BaseFrame_S_4.Tag = "4"
        '
        'Ex_BaseFrame_S_6
        '
        Me.Ex_BaseFrame_S_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_S_6.Image = CType(resources.GetObject("Ex_BaseFrame_S_6.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S_6.Location = New System.Drawing.Point(205, 96)
        Me.Ex_BaseFrame_S_6.Name = "Ex_BaseFrame_S_6"
        Me.Ex_BaseFrame_S_6.Size = New System.Drawing.Size(56, 124)
        Me.Ex_BaseFrame_S_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_BaseFrame_S_6.TabIndex = 86
        Me.Ex_BaseFrame_S_6.TabStop = False
        Me.Ex_BaseFrame_S_6.Tag = "6"
        '
        'Ex_BaseFrame_S_0
        '
        Me.Ex_BaseFrame_S_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_S_0.Image = CType(resources.GetObject("Ex_BaseFrame_S_0.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S_0.Location = New System.Drawing.Point(22, 164)
        Me.Ex_BaseFrame_S_0.Name = "Ex_BaseFrame_S_0"
        Me.Ex_BaseFrame_S_0.Size = New System.Drawing.Size(56, 56)
        Me.Ex_BaseFrame_S_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_BaseFrame_S_0.TabIndex = 85
        Me.Ex_BaseFrame_S_0.TabStop = False
        Me.Ex_BaseFrame_S_0.Tag = "0"
        '
        'Ex_BaseFrame_S_2
        '
        Me.Ex_BaseFrame_S_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_BaseFrame_S_2.Image = CType(resources.GetObject("Ex_BaseFrame_S_2.Image"), System.Drawing.Image)
        Me.Ex_BaseFrame_S_2.Location = New System.Drawing.Point(83, 141)
        Me.Ex_BaseFrame_S_2.Name = "Ex_BaseFrame_S_2"
        Me.Ex_BaseFrame_S_2.Size = New System.Drawing.Size(56, 79)
        Me.Ex_BaseFrame_S_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_BaseFrame_S_2.TabIndex = 84
        Me.Ex_BaseFrame_S_2.TabStop = False
        Me.Ex_BaseFrame_S_2.Tag = "2"
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Location = New System.Drawing.Point(84, 222)
        Me.Label104.Name = "Label104"
        Me.Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label104.Size = New System.Drawing.Size(55, 29)
        Me.Label104.TabIndex = 83
        Me.Label104.Text = "51""  H"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label105.Location = New System.Drawing.Point(145, 222)
        Me.Label105.Name = "Label105"
        Me.Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label105.Size = New System.Drawing.Size(52, 29)
        Me.Label105.TabIndex = 82
        Me.Label105.Text = "66""  H"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label107.Location = New System.Drawing.Point(23, 222)
        Me.Label107.Name = "Label107"
        Me.Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label107.Size = New System.Drawing.Size(55, 29)
        Me.Label107.TabIndex = 81
        Me.Label107.Text = "36""  H"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tab_Page4
        '
        Me.Tab_Page4.Controls.Add(Me.TabPage24)
        Me.Tab_Page4.Location = New System.Drawing.Point(383, 65)
        Me.Tab_Page4.Name = "Tab_Page4"
        Me.Tab_Page4.Padding = New System.Drawing.Point(101, 3)
        Me.Tab_Page4.SelectedIndex = 0
        Me.Tab_Page4.Size = New System.Drawing.Size(292, 372)
        Me.Tab_Page4.TabIndex = 55
        Me.Tab_Page4.TabStop = False
        Me.Tab_Page4.Tag = "4"
        '
        'TabPage24
        '
        Me.TabPage24.AutoScroll = True
        Me.TabPage24.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage24.Controls.Add(Me.Label124)
        Me.TabPage24.Controls.Add(Me.Ex_Special6)
        Me.TabPage24.Controls.Add(Me.Label117)
        Me.TabPage24.Controls.Add(Me.Ex_Special7)
        Me.TabPage24.Controls.Add(Me.Label118)
        Me.TabPage24.Controls.Add(Me.Ex_Special5)
        Me.TabPage24.Controls.Add(Me.Label119)
        Me.TabPage24.Controls.Add(Me.Ex_Special4)
        Me.TabPage24.Controls.Add(Me.Label120)
        Me.TabPage24.Controls.Add(Me.Ex_Special3)
        Me.TabPage24.Controls.Add(Me.Label121)
        Me.TabPage24.Controls.Add(Me.Ex_Special2)
        Me.TabPage24.Controls.Add(Me.Label122)
        Me.TabPage24.Controls.Add(Me.Ex_Special1)
        Me.TabPage24.Controls.Add(Me.Label123)
        Me.TabPage24.Controls.Add(Me.Ex_Specia0)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(284, 346)
        Me.TabPage24.TabIndex = 1
        Me.TabPage24.Text = "Special Elements"
        Me.TabPage24.ToolTipText = "Power/Communications - Square Profile"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Location = New System.Drawing.Point(315, 126)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(38, 13)
        Me.Label124.TabIndex = 65
        Me.Label124.Text = "36""  H"
        '
        'Ex_Special6
        '
        Me.Ex_Special6.Image = CType(resources.GetObject("Ex_Special6.Image"), System.Drawing.Image)
        Me.Ex_Special6.Location = New System.Drawing.Point(277, 15)
        Me.Ex_Special6.Name = "Ex_Special6"
        Me.Ex_Special6.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Special6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Special6.TabIndex = 64
        Me.Ex_Special6.TabStop = False
        Me.Ex_Special6.Tag = "6"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Location = New System.Drawing.Point(315, 311)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(38, 13)
        Me.Label117.TabIndex = 63
        Me.Label117.Text = "45""  H"
        '
        'Ex_Special7
        '
        Me.Ex_Special7.Image = CType(resources.GetObject("Ex_Special7.Image"), System.Drawing.Image)
        Me.Ex_Special7.Location = New System.Drawing.Point(277, 173)
        Me.Ex_Special7.Name = "Ex_Special7"
        Me.Ex_Special7.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Special7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Special7.TabIndex = 62
        Me.Ex_Special7.TabStop = False
        Me.Ex_Special7.Tag = "7"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Location = New System.Drawing.Point(183, 311)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(38, 13)
        Me.Label118.TabIndex = 61
        Me.Label118.Text = "32""  H"
        '
        'Ex_Special5
        '
        Me.Ex_Special5.Image = CType(resources.GetObject("Ex_Special5.Image"), System.Drawing.Image)
        Me.Ex_Special5.Location = New System.Drawing.Point(145, 212)
        Me.Ex_Special5.Name = "Ex_Special5"
        Me.Ex_Special5.Size = New System.Drawing.Size(115, 96)
        Me.Ex_Special5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Special5.TabIndex = 60
        Me.Ex_Special5.TabStop = False
        Me.Ex_Special5.Tag = "5"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Location = New System.Drawing.Point(183, 108)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(38, 13)
        Me.Label119.TabIndex = 59
        Me.Label119.Text = "30""  H"
        '
        'Ex_Special4
        '
        Me.Ex_Special4.Image = CType(resources.GetObject("Ex_Special4.Image"), System.Drawing.Image)
        Me.Ex_Special4.Location = New System.Drawing.Point(145, 15)
        Me.Ex_Special4.Name = "Ex_Special4"
        Me.Ex_Special4.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Special4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Special4.TabIndex = 58
        Me.Ex_Special4.TabStop = False
        Me.Ex_Special4.Tag = "4"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Location = New System.Drawing.Point(53, 311)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(38, 13)
        Me.Label120.TabIndex = 57
        Me.Label120.Text = "26""  H"
        '
        'Ex_Special3
        '
        Me.Ex_Special3.Image = CType(resources.GetObject("Ex_Special3.Image"), System.Drawing.Image)
        Me.Ex_Special3.Location = New System.Drawing.Point(15, 230)
        Me.Ex_Special3.Name = "Ex_Special3"
        Me.Ex_Special3.Size = New System.Drawing.Size(115, 78)
        Me.Ex_Special3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Special3.TabIndex = 56
        Me.Ex_Special3.TabStop = False
        Me.Ex_Special3.Tag = "3"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Location = New System.Drawing.Point(53, 205)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(38, 13)
        Me.Label121.TabIndex = 55
        Me.Label121.Text = "24""  H"
        '
        'Ex_Special2
        '
        Me.Ex_Special2.Image = CType(resources.GetObject("Ex_Special2.Image"), System.Drawing.Image)
        Me.Ex_Special2.Location = New System.Drawing.Point(15, 132)
        Me.Ex_Special2.Name = "Ex_Special2"
        Me.Ex_Special2.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Special2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Special2.TabIndex = 54
        Me.Ex_Special2.TabStop = False
        Me.Ex_Special2.Tag = "2"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Location = New System.Drawing.Point(53, 107)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(38, 13)
        Me.Label122.TabIndex = 53
        Me.Label122.Text = "15""  H"
        '
        'Ex_Special1
        '
        Me.Ex_Special1.Image = CType(resources.GetObject("Ex_Special1.Image"), System.Drawing.Image)
        Me.Ex_Special1.Location = New System.Drawing.Point(15, 60)
        Me.Ex_Special1.Name = "Ex_Special1"
        Me.Ex_Special1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Special1.TabIndex = 52
        Me.Ex_Special1.TabStop = False
        Me.Ex_Special1.Tag = "1"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Location = New System.Drawing.Point(55, 36)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(35, 13)
        Me.Label123.TabIndex = 51
        Me.Label123.Text = "6""  H "
        '
        'Ex_Specia0
        '
        Me.Ex_Specia0.Image = CType(resources.GetObject("Ex_Specia0.Image"), System.Drawing.Image)
        Me.Ex_Specia0.Location = New System.Drawing.Point(15, 15)
        Me.Ex_Specia0.Name = "Ex_Specia0"
        Me.Ex_Specia0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Specia0.TabIndex = 50
        Me.Ex_Specia0.TabStop = False
        Me.Ex_Specia0.Tag = "0"
        '
        'Tab_Page1
        '
        Me.Tab_Page1.Controls.Add(Me.Acoustic)
        Me.Tab_Page1.Controls.Add(Me.ABase)
        Me.Tab_Page1.Location = New System.Drawing.Point(383, 65)
        Me.Tab_Page1.Name = "Tab_Page1"
        Me.Tab_Page1.Padding = New System.Drawing.Point(22, 3)
        Me.Tab_Page1.SelectedIndex = 0
        Me.Tab_Page1.Size = New System.Drawing.Size(292, 372)
        Me.Tab_Page1.TabIndex = 47
        Me.Tab_Page1.TabStop = False
        Me.Tab_Page1.Tag = "1"
        '
        'Acoustic
        '
        Me.Acoustic.AutoScroll = True
        Me.Acoustic.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.Acoustic.BackColor = System.Drawing.Color.White
        Me.Acoustic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Acoustic.Controls.Add(Me.Label130)
        Me.Acoustic.Controls.Add(Me.Label4)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic7)
        Me.Acoustic.Controls.Add(Me.Label24)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic6)
        Me.Acoustic.Controls.Add(Me.Label25)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic4)
        Me.Acoustic.Controls.Add(Me.Label9)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic3)
        Me.Acoustic.Controls.Add(Me.Label23)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic2)
        Me.Acoustic.Controls.Add(Me.Label8)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic1)
        Me.Acoustic.Controls.Add(Me.Label2)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic0)
        Me.Acoustic.Location = New System.Drawing.Point(4, 22)
        Me.Acoustic.Name = "Acoustic"
        Me.Acoustic.Padding = New System.Windows.Forms.Padding(3)
        Me.Acoustic.Size = New System.Drawing.Size(284, 346)
        Me.Acoustic.TabIndex = 0
        Me.Acoustic.Text = "Acoustic Elements"
        Me.Acoustic.ToolTipText = "Acoustic Element"
        Me.Acoustic.UseVisualStyleBackColor = True
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(82, 30)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(119, 13)
        Me.Label130.TabIndex = 51
        Me.Label130.Text = "Acoustic Element (PAA)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(448, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "45""  H"
        '
        'Ex_Acoustic7
        '
        Me.Ex_Acoustic7.Image = CType(resources.GetObject("Ex_Acoustic7.Image"), System.Drawing.Image)
        Me.Ex_Acoustic7.Location = New System.Drawing.Point(408, 70)
        Me.Ex_Acoustic7.Name = "Ex_Acoustic7"
        Me.Ex_Acoustic7.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Acoustic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic7.TabIndex = 33
        Me.Ex_Acoustic7.TabStop = False
        Me.Ex_Acoustic7.Tag = "7"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(315, 181)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(38, 13)
        Me.Label24.TabIndex = 30
        Me.Label24.Text = "36""  H"
        '
        'Ex_Acoustic6
        '
        Me.Ex_Acoustic6.Image = CType(resources.GetObject("Ex_Acoustic6.Image"), System.Drawing.Image)
        Me.Ex_Acoustic6.Location = New System.Drawing.Point(277, 70)
        Me.Ex_Acoustic6.Name = "Ex_Acoustic6"
        Me.Ex_Acoustic6.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Acoustic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic6.TabIndex = 29
        Me.Ex_Acoustic6.TabStop = False
        Me.Ex_Acoustic6.Tag = "6"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(184, 311)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(38, 13)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "30""  H"
        '
        'Ex_Acoustic4
        '
        Me.Ex_Acoustic4.Image = CType(resources.GetObject("Ex_Acoustic4.Image"), System.Drawing.Image)
        Me.Ex_Acoustic4.Location = New System.Drawing.Point(146, 219)
        Me.Ex_Acoustic4.Name = "Ex_Acoustic4"
        Me.Ex_Acoustic4.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Acoustic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic4.TabIndex = 27
        Me.Ex_Acoustic4.TabStop = False
        Me.Ex_Acoustic4.Tag = "4"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(184, 150)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "26""  H"
        '
        'Ex_Acoustic3
        '
        Me.Ex_Acoustic3.Image = CType(resources.GetObject("Ex_Acoustic3.Image"), System.Drawing.Image)
        Me.Ex_Acoustic3.Location = New System.Drawing.Point(146, 70)
        Me.Ex_Acoustic3.Name = "Ex_Acoustic3"
        Me.Ex_Acoustic3.Size = New System.Drawing.Size(115, 78)
        Me.Ex_Acoustic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic3.TabIndex = 25
        Me.Ex_Acoustic3.TabStop = False
        Me.Ex_Acoustic3.Tag = "3"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(53, 311)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 13)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "24""  H"
        '
        'Ex_Acoustic2
        '
        Me.Ex_Acoustic2.Image = CType(resources.GetObject("Ex_Acoustic2.Image"), System.Drawing.Image)
        Me.Ex_Acoustic2.Location = New System.Drawing.Point(15, 237)
        Me.Ex_Acoustic2.Name = "Ex_Acoustic2"
        Me.Ex_Acoustic2.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Acoustic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic2.TabIndex = 23
        Me.Ex_Acoustic2.TabStop = False
        Me.Ex_Acoustic2.Tag = "2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(53, 188)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "15""  H"
        '
        'Ex_Acoustic1
        '
        Me.Ex_Acoustic1.Image = CType(resources.GetObject("Ex_Acoustic1.Image"), System.Drawing.Image)
        Me.Ex_Acoustic1.Location = New System.Drawing.Point(15, 140)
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
        Me.Label2.Location = New System.Drawing.Point(55, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "6""  H "
        '
        'Ex_Acoustic0
        '
        Me.Ex_Acoustic0.Image = CType(resources.GetObject("Ex_Acoustic0.Image"), System.Drawing.Image)
        Me.Ex_Acoustic0.Location = New System.Drawing.Point(15, 70)
        Me.Ex_Acoustic0.Name = "Ex_Acoustic0"
        Me.Ex_Acoustic0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Acoustic0.TabIndex = 0
        Me.Ex_Acoustic0.TabStop = False
        Me.Ex_Acoustic0.Tag = "0"
        '
        'ABase
        '
        Me.ABase.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.ABase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ABase.Controls.Add(Me.Label33)
        Me.ABase.Controls.Add(Me.Label28)
        Me.ABase.Controls.Add(Me.Ex_Acoustic_Base3)
        Me.ABase.Controls.Add(Me.Label29)
        Me.ABase.Controls.Add(Me.Ex_Acoustic_Base5)
        Me.ABase.Location = New System.Drawing.Point(4, 22)
        Me.ABase.Name = "ABase"
        Me.ABase.Size = New System.Drawing.Size(284, 346)
        Me.ABase.TabIndex = 2
        Me.ABase.Text = "Acoustic Base Elements"
        Me.ABase.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(65, 30)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(153, 13)
        Me.Label33.TabIndex = 52
        Me.Label33.Text = "Acoustic Base Element (PAAB)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(53, 301)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 13)
        Me.Label28.TabIndex = 32
        Me.Label28.Text = "32""  H"
        '
        'Ex_Acoustic_Base3
        '
        Me.Ex_Acoustic_Base3.Image = CType(resources.GetObject("Ex_Acoustic_Base3.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Base3.Location = New System.Drawing.Point(15, 70)
        Me.Ex_Acoustic_Base3.Name = "Ex_Acoustic_Base3"
        Me.Ex_Acoustic_Base3.Size = New System.Drawing.Size(115, 78)
        Me.Ex_Acoustic_Base3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_Base3.TabIndex = 29
        Me.Ex_Acoustic_Base3.TabStop = False
        Me.Ex_Acoustic_Base3.Tag = "3"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(53, 151)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 13)
        Me.Label29.TabIndex = 30
        Me.Label29.Text = "26""  H"
        '
        'Ex_Acoustic_Base5
        '
        Me.Ex_Acoustic_Base5.Image = CType(resources.GetObject("Ex_Acoustic_Base5.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Base5.Location = New System.Drawing.Point(15, 201)
        Me.Ex_Acoustic_Base5.Name = "Ex_Acoustic_Base5"
        Me.Ex_Acoustic_Base5.Size = New System.Drawing.Size(115, 96)
        Me.Ex_Acoustic_Base5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_Base5.TabIndex = 31
        Me.Ex_Acoustic_Base5.TabStop = False
        Me.Ex_Acoustic_Base5.Tag = "5"
        '
        'Tab_Page2
        '
        Me.Tab_Page2.Controls.Add(Me.TabPage14)
        Me.Tab_Page2.Controls.Add(Me.TabPage1)
        Me.Tab_Page2.Location = New System.Drawing.Point(383, 65)
        Me.Tab_Page2.Name = "Tab_Page2"
        Me.Tab_Page2.Padding = New System.Drawing.Point(52, 3)
        Me.Tab_Page2.SelectedIndex = 0
        Me.Tab_Page2.Size = New System.Drawing.Size(292, 372)
        Me.Tab_Page2.TabIndex = 51
        Me.Tab_Page2.TabStop = False
        Me.Tab_Page2.Tag = "2"
        '
        'TabPage14
        '
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage14.Controls.Add(Me.Label131)
        Me.TabPage14.Controls.Add(Me.Label30)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory1)
        Me.TabPage14.Controls.Add(Me.Label37)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory0)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(284, 346)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "Accessory"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(78, 30)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(127, 13)
        Me.Label131.TabIndex = 51
        Me.Label131.Text = "Accessory Element (PAE)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(53, 188)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(38, 13)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "15""  H"
        '
        'Ex_Accessory1
        '
        Me.Ex_Accessory1.Image = CType(resources.GetObject("Ex_Accessory1.Image"), System.Drawing.Image)
        Me.Ex_Accessory1.Location = New System.Drawing.Point(15, 140)
        Me.Ex_Accessory1.Name = "Ex_Accessory1"
        Me.Ex_Accessory1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Accessory1.TabIndex = 25
        Me.Ex_Accessory1.TabStop = False
        Me.Ex_Accessory1.Tag = "1"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(55, 90)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(35, 13)
        Me.Label37.TabIndex = 24
        Me.Label37.Text = "6""  H "
        '
        'Ex_Accessory0
        '
        Me.Ex_Accessory0.Image = CType(resources.GetObject("Ex_Accessory0.Image"), System.Drawing.Image)
        Me.Ex_Accessory0.Location = New System.Drawing.Point(15, 70)
        Me.Ex_Accessory0.Name = "Ex_Accessory0"
        Me.Ex_Accessory0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Accessory0.TabIndex = 23
        Me.Ex_Accessory0.TabStop = False
        Me.Ex_Accessory0.Tag = "0"
        '
        'TabPage1
        '
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Label135)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Controls.Add(Me.Ex_Grill1)
        Me.TabPage1.Controls.Add(Me.Ex_Grill3)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(284, 346)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Grill"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(94, 30)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(95, 13)
        Me.Label135.TabIndex = 52
        Me.Label135.Text = "Grill Element (PHF)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(53, 261)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(38, 13)
        Me.Label38.TabIndex = 30
        Me.Label38.Text = "26""  H"
        '
        'Ex_Grill1
        '
        Me.Ex_Grill1.Image = CType(resources.GetObject("Ex_Grill1.Image"), System.Drawing.Image)
        Me.Ex_Grill1.Location = New System.Drawing.Point(15, 70)
        Me.Ex_Grill1.Name = "Ex_Grill1"
        Me.Ex_Grill1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Grill1.TabIndex = 27
        Me.Ex_Grill1.TabStop = False
        Me.Ex_Grill1.Tag = "1"
        '
        'Ex_Grill3
        '
        Me.Ex_Grill3.Image = CType(resources.GetObject("Ex_Grill3.Image"), System.Drawing.Image)
        Me.Ex_Grill3.Location = New System.Drawing.Point(15, 180)
        Me.Ex_Grill3.Name = "Ex_Grill3"
        Me.Ex_Grill3.Size = New System.Drawing.Size(115, 78)
        Me.Ex_Grill3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Grill3.TabIndex = 29
        Me.Ex_Grill3.TabStop = False
        Me.Ex_Grill3.Tag = "3"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(53, 116)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(38, 13)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "15""  H"
        '
        'Tab_Page0
        '
        Me.Tab_Page0.Controls.Add(Me.TabPage21)
        Me.Tab_Page0.Location = New System.Drawing.Point(383, 65)
        Me.Tab_Page0.Name = "Tab_Page0"
        Me.Tab_Page0.Padding = New System.Drawing.Point(119, 3)
        Me.Tab_Page0.SelectedIndex = 0
        Me.Tab_Page0.Size = New System.Drawing.Size(292, 372)
        Me.Tab_Page0.TabIndex = 54
        Me.Tab_Page0.TabStop = False
        Me.Tab_Page0.Tag = "0"
        '
        'TabPage21
        '
        Me.TabPage21.AutoScroll = True
        Me.TabPage21.BackColor = System.Drawing.Color.White
        Me.TabPage21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage21.Controls.Add(Me.Label143)
        Me.TabPage21.Controls.Add(Me.Label7)
        Me.TabPage21.Controls.Add(Me.Ex_Flintwoo3)
        Me.TabPage21.Controls.Add(Me.Label11)
        Me.TabPage21.Controls.Add(Me.Ex_Flintwood1)
        Me.TabPage21.Controls.Add(Me.Label17)
        Me.TabPage21.Controls.Add(Me.Ex_Flintwood0)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(284, 346)
        Me.TabPage21.TabIndex = 0
        Me.TabPage21.Text = "Flintwood"
        Me.TabPage21.ToolTipText = "Flintwood Elements"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(80, 30)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(123, 13)
        Me.Label143.TabIndex = 52
        Me.Label143.Text = "Flintwood Element (PVE)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(53, 311)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "26""  H"
        '
        'Ex_Flintwoo3
        '
        Me.Ex_Flintwoo3.Image = CType(resources.GetObject("Ex_Flintwoo3.Image"), System.Drawing.Image)
        Me.Ex_Flintwoo3.Location = New System.Drawing.Point(15, 231)
        Me.Ex_Flintwoo3.Name = "Ex_Flintwoo3"
        Me.Ex_Flintwoo3.Size = New System.Drawing.Size(115, 78)
        Me.Ex_Flintwoo3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Flintwoo3.TabIndex = 31
        Me.Ex_Flintwoo3.TabStop = False
        Me.Ex_Flintwoo3.Tag = "3"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(53, 188)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "15""  H"
        '
        'Ex_Flintwood1
        '
        Me.Ex_Flintwood1.Image = CType(resources.GetObject("Ex_Flintwood1.Image"), System.Drawing.Image)
        Me.Ex_Flintwood1.Location = New System.Drawing.Point(15, 140)
        Me.Ex_Flintwood1.Name = "Ex_Flintwood1"
        Me.Ex_Flintwood1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Flintwood1.TabIndex = 29
        Me.Ex_Flintwood1.TabStop = False
        Me.Ex_Flintwood1.Tag = "1"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(55, 90)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 13)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "6""  H "
        '
        'Ex_Flintwood0
        '
        Me.Ex_Flintwood0.Image = CType(resources.GetObject("Ex_Flintwood0.Image"), System.Drawing.Image)
        Me.Ex_Flintwood0.Location = New System.Drawing.Point(15, 70)
        Me.Ex_Flintwood0.Name = "Ex_Flintwood0"
        Me.Ex_Flintwood0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Flintwood0.TabIndex = 27
        Me.Ex_Flintwood0.TabStop = False
        Me.Ex_Flintwood0.Tag = "0"
        '
        'Tospad14
        '
        Me.Tospad14.ACADColor = "999"
        Me.Tospad14.ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
        Me.Tospad14.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tospad14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad14.Caption = "Acoustic"
        Me.Tospad14.Complete = False
        Me.Tospad14.ContextMenuStrip = Me.mnuPopupTile
        Me.Tospad14.FinishStyle = TOSPAD.TileFinishStyles.None
        Me.Tospad14.GlazingStyles = TOSPAD.TileGlazingStyles.None
        Me.Tospad14.Imported = False
        Me.Tospad14.Index = 0
        Me.Tospad14.Level = 0
        Me.Tospad14.Location = New System.Drawing.Point(710, 520)
        Me.Tospad14.Name = "Tospad14"
        Me.Tospad14.PanelLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad14.PartNumber = Nothing
        Me.Tospad14.Patterns = TOSPAD.TilePatterns.None
        Me.Tospad14.Picture = Nothing
        Me.Tospad14.Place_Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad14.Placeable = TOSPAD.PlacementConstants.Place_Default
        Me.Tospad14.Placed = False
        Me.Tospad14.PlacedLeft = 0
        Me.Tospad14.PlacedLevel = 0
        Me.Tospad14.PlacedLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad14.PlacedTop = 0
        Me.Tospad14.Size = New System.Drawing.Size(115, 18)
        Me.Tospad14.StackOnLevel = 0
        Me.Tospad14.TabIndex = 144
        Me.Tospad14.TabStop = False
        Me.Tospad14.Tag = "Fabric"
        Me.Tospad14.TileBottom = 0
        Me.Tospad14.TileHeight = TOSPAD.TileHeights.TH_6
        Me.Tospad14.Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad14.VeritcalPosition = 0
        Me.Tospad14.Visible = False
        Me.Tospad14.WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        '
        'Tospad12
        '
        Me.Tospad12.ACADColor = "999"
        Me.Tospad12.ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
        Me.Tospad12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tospad12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad12.Caption = "Acoustic"
        Me.Tospad12.Complete = False
        Me.Tospad12.ContextMenuStrip = Me.mnuPopupTile
        Me.Tospad12.FinishStyle = TOSPAD.TileFinishStyles.None
        Me.Tospad12.GlazingStyles = TOSPAD.TileGlazingStyles.None
        Me.Tospad12.Imported = False
        Me.Tospad12.Index = 0
        Me.Tospad12.Level = 0
        Me.Tospad12.Location = New System.Drawing.Point(710, 520)
        Me.Tospad12.Name = "Tospad12"
        Me.Tospad12.PanelLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad12.PartNumber = Nothing
        Me.Tospad12.Patterns = TOSPAD.TilePatterns.None
        Me.Tospad12.Picture = Nothing
        Me.Tospad12.Place_Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad12.Placeable = TOSPAD.PlacementConstants.Place_Default
        Me.Tospad12.Placed = False
        Me.Tospad12.PlacedLeft = 0
        Me.Tospad12.PlacedLevel = 0
        Me.Tospad12.PlacedLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad12.PlacedTop = 0
        Me.Tospad12.Size = New System.Drawing.Size(115, 18)
        Me.Tospad12.StackOnLevel = 0
        Me.Tospad12.TabIndex = 143
        Me.Tospad12.TabStop = False
        Me.Tospad12.Tag = "Fabric"
        Me.Tospad12.TileBottom = 0
        Me.Tospad12.TileHeight = TOSPAD.TileHeights.TH_6
        Me.Tospad12.Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad12.VeritcalPosition = 0
        Me.Tospad12.Visible = False
        Me.Tospad12.WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        '
        'Tospad13
        '
        Me.Tospad13.ACADColor = "999"
        Me.Tospad13.ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
        Me.Tospad13.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tospad13.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad13.Caption = "Acoustic"
        Me.Tospad13.Complete = False
        Me.Tospad13.ContextMenuStrip = Me.mnuPopupTile
        Me.Tospad13.FinishStyle = TOSPAD.TileFinishStyles.None
        Me.Tospad13.GlazingStyles = TOSPAD.TileGlazingStyles.None
        Me.Tospad13.Imported = False
        Me.Tospad13.Index = 0
        Me.Tospad13.Level = 0
        Me.Tospad13.Location = New System.Drawing.Point(710, 520)
        Me.Tospad13.Name = "Tospad13"
        Me.Tospad13.PanelLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad13.PartNumber = Nothing
        Me.Tospad13.Patterns = TOSPAD.TilePatterns.None
        Me.Tospad13.Picture = Nothing
        Me.Tospad13.Place_Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad13.Placeable = TOSPAD.PlacementConstants.Place_Default
        Me.Tospad13.Placed = False
        Me.Tospad13.PlacedLeft = 0
        Me.Tospad13.PlacedLevel = 0
        Me.Tospad13.PlacedLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad13.PlacedTop = 0
        Me.Tospad13.Size = New System.Drawing.Size(115, 18)
        Me.Tospad13.StackOnLevel = 0
        Me.Tospad13.TabIndex = 142
        Me.Tospad13.TabStop = False
        Me.Tospad13.Tag = "Fabric"
        Me.Tospad13.TileBottom = 0
        Me.Tospad13.TileHeight = TOSPAD.TileHeights.TH_6
        Me.Tospad13.Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad13.VeritcalPosition = 0
        Me.Tospad13.Visible = False
        Me.Tospad13.WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        '
        'Tospad10
        '
        Me.Tospad10.ACADColor = "999"
        Me.Tospad10.ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
        Me.Tospad10.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tospad10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad10.Caption = "Acoustic"
        Me.Tospad10.Complete = False
        Me.Tospad10.ContextMenuStrip = Me.mnuPopupTile
        Me.Tospad10.FinishStyle = TOSPAD.TileFinishStyles.None
        Me.Tospad10.GlazingStyles = TOSPAD.TileGlazingStyles.None
        Me.Tospad10.Imported = False
        Me.Tospad10.Index = 0
        Me.Tospad10.Level = 0
        Me.Tospad10.Location = New System.Drawing.Point(710, 520)
        Me.Tospad10.Name = "Tospad10"
        Me.Tospad10.PanelLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad10.PartNumber = Nothing
        Me.Tospad10.Patterns = TOSPAD.TilePatterns.None
        Me.Tospad10.Picture = Nothing
        Me.Tospad10.Place_Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad10.Placeable = TOSPAD.PlacementConstants.Place_Default
        Me.Tospad10.Placed = False
        Me.Tospad10.PlacedLeft = 0
        Me.Tospad10.PlacedLevel = 0
        Me.Tospad10.PlacedLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad10.PlacedTop = 0
        Me.Tospad10.Size = New System.Drawing.Size(115, 18)
        Me.Tospad10.StackOnLevel = 0
        Me.Tospad10.TabIndex = 141
        Me.Tospad10.TabStop = False
        Me.Tospad10.Tag = "Fabric"
        Me.Tospad10.TileBottom = 0
        Me.Tospad10.TileHeight = TOSPAD.TileHeights.TH_6
        Me.Tospad10.Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad10.VeritcalPosition = 0
        Me.Tospad10.Visible = False
        Me.Tospad10.WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        '
        'Tospad11
        '
        Me.Tospad11.ACADColor = "999"
        Me.Tospad11.ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
        Me.Tospad11.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tospad11.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad11.Caption = "Acoustic"
        Me.Tospad11.Complete = False
        Me.Tospad11.ContextMenuStrip = Me.mnuPopupTile
        Me.Tospad11.FinishStyle = TOSPAD.TileFinishStyles.None
        Me.Tospad11.GlazingStyles = TOSPAD.TileGlazingStyles.None
        Me.Tospad11.Imported = False
        Me.Tospad11.Index = 0
        Me.Tospad11.Level = 0
        Me.Tospad11.Location = New System.Drawing.Point(710, 520)
        Me.Tospad11.Name = "Tospad11"
        Me.Tospad11.PanelLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad11.PartNumber = Nothing
        Me.Tospad11.Patterns = TOSPAD.TilePatterns.None
        Me.Tospad11.Picture = Nothing
        Me.Tospad11.Place_Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad11.Placeable = TOSPAD.PlacementConstants.Place_Default
        Me.Tospad11.Placed = False
        Me.Tospad11.PlacedLeft = 0
        Me.Tospad11.PlacedLevel = 0
        Me.Tospad11.PlacedLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad11.PlacedTop = 0
        Me.Tospad11.Size = New System.Drawing.Size(115, 18)
        Me.Tospad11.StackOnLevel = 0
        Me.Tospad11.TabIndex = 140
        Me.Tospad11.TabStop = False
        Me.Tospad11.Tag = "Fabric"
        Me.Tospad11.TileBottom = 0
        Me.Tospad11.TileHeight = TOSPAD.TileHeights.TH_6
        Me.Tospad11.Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad11.VeritcalPosition = 0
        Me.Tospad11.Visible = False
        Me.Tospad11.WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        '
        'Tospad8
        '
        Me.Tospad8.ACADColor = "999"
        Me.Tospad8.ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
        Me.Tospad8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tospad8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad8.Caption = "Acoustic"
        Me.Tospad8.Complete = False
        Me.Tospad8.ContextMenuStrip = Me.mnuPopupTile
        Me.Tospad8.FinishStyle = TOSPAD.TileFinishStyles.None
        Me.Tospad8.GlazingStyles = TOSPAD.TileGlazingStyles.None
        Me.Tospad8.Imported = False
        Me.Tospad8.Index = 0
        Me.Tospad8.Level = 0
        Me.Tospad8.Location = New System.Drawing.Point(710, 520)
        Me.Tospad8.Name = "Tospad8"
        Me.Tospad8.PanelLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad8.PartNumber = Nothing
        Me.Tospad8.Patterns = TOSPAD.TilePatterns.None
        Me.Tospad8.Picture = Nothing
        Me.Tospad8.Place_Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad8.Placeable = TOSPAD.PlacementConstants.Place_Default
        Me.Tospad8.Placed = False
        Me.Tospad8.PlacedLeft = 0
        Me.Tospad8.PlacedLevel = 0
        Me.Tospad8.PlacedLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad8.PlacedTop = 0
        Me.Tospad8.Size = New System.Drawing.Size(115, 18)
        Me.Tospad8.StackOnLevel = 0
        Me.Tospad8.TabIndex = 139
        Me.Tospad8.TabStop = False
        Me.Tospad8.Tag = "Fabric"
        Me.Tospad8.TileBottom = 0
        Me.Tospad8.TileHeight = TOSPAD.TileHeights.TH_6
        Me.Tospad8.Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad8.VeritcalPosition = 0
        Me.Tospad8.Visible = False
        Me.Tospad8.WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        '
        'Tospad9
        '
        Me.Tospad9.ACADColor = "999"
        Me.Tospad9.ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
        Me.Tospad9.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tospad9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad9.Caption = "Acoustic"
        Me.Tospad9.Complete = False
        Me.Tospad9.ContextMenuStrip = Me.mnuPopupTile
        Me.Tospad9.FinishStyle = TOSPAD.TileFinishStyles.None
        Me.Tospad9.GlazingStyles = TOSPAD.TileGlazingStyles.None
        Me.Tospad9.Imported = False
        Me.Tospad9.Index = 0
        Me.Tospad9.Level = 0
        Me.Tospad9.Location = New System.Drawing.Point(710, 520)
        Me.Tospad9.Name = "Tospad9"
        Me.Tospad9.PanelLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad9.PartNumber = Nothing
        Me.Tospad9.Patterns = TOSPAD.TilePatterns.None
        Me.Tospad9.Picture = Nothing
        Me.Tospad9.Place_Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad9.Placeable = TOSPAD.PlacementConstants.Place_Default
        Me.Tospad9.Placed = False
        Me.Tospad9.PlacedLeft = 0
        Me.Tospad9.PlacedLevel = 0
        Me.Tospad9.PlacedLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad9.PlacedTop = 0
        Me.Tospad9.Size = New System.Drawing.Size(115, 18)
        Me.Tospad9.StackOnLevel = 0
        Me.Tospad9.TabIndex = 138
        Me.Tospad9.TabStop = False
        Me.Tospad9.Tag = "Fabric"
        Me.Tospad9.TileBottom = 0
        Me.Tospad9.TileHeight = TOSPAD.TileHeights.TH_6
        Me.Tospad9.Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad9.VeritcalPosition = 0
        Me.Tospad9.Visible = False
        Me.Tospad9.WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        '
        'Tospad6
        '
        Me.Tospad6.ACADColor = "999"
        Me.Tospad6.ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
        Me.Tospad6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tospad6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad6.Caption = "Acoustic"
        Me.Tospad6.Complete = False
        Me.Tospad6.ContextMenuStrip = Me.mnuPopupTile
        Me.Tospad6.FinishStyle = TOSPAD.TileFinishStyles.None
        Me.Tospad6.GlazingStyles = TOSPAD.TileGlazingStyles.None
        Me.Tospad6.Imported = False
        Me.Tospad6.Index = 0
        Me.Tospad6.Level = 0
        Me.Tospad6.Location = New System.Drawing.Point(710, 520)
        Me.Tospad6.Name = "Tospad6"
        Me.Tospad6.PanelLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad6.PartNumber = Nothing
        Me.Tospad6.Patterns = TOSPAD.TilePatterns.None
        Me.Tospad6.Picture = Nothing
        Me.Tospad6.Place_Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad6.Placeable = TOSPAD.PlacementConstants.Place_Default
        Me.Tospad6.Placed = False
        Me.Tospad6.PlacedLeft = 0
        Me.Tospad6.PlacedLevel = 0
        Me.Tospad6.PlacedLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad6.PlacedTop = 0
        Me.Tospad6.Size = New System.Drawing.Size(115, 18)
        Me.Tospad6.StackOnLevel = 0
        Me.Tospad6.TabIndex = 137
        Me.Tospad6.TabStop = False
        Me.Tospad6.Tag = "Fabric"
        Me.Tospad6.TileBottom = 0
        Me.Tospad6.TileHeight = TOSPAD.TileHeights.TH_6
        Me.Tospad6.Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad6.VeritcalPosition = 0
        Me.Tospad6.Visible = False
        Me.Tospad6.WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        '
        'Tospad7
        '
        Me.Tospad7.ACADColor = "999"
        Me.Tospad7.ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
        Me.Tospad7.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tospad7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad7.Caption = "Acoustic"
        Me.Tospad7.Complete = False
        Me.Tospad7.ContextMenuStrip = Me.mnuPopupTile
        Me.Tospad7.FinishStyle = TOSPAD.TileFinishStyles.None
        Me.Tospad7.GlazingStyles = TOSPAD.TileGlazingStyles.None
        Me.Tospad7.Imported = False
        Me.Tospad7.Index = 0
        Me.Tospad7.Level = 0
        Me.Tospad7.Location = New System.Drawing.Point(710, 520)
        Me.Tospad7.Name = "Tospad7"
        Me.Tospad7.PanelLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad7.PartNumber = Nothing
    End Sub

End Class
