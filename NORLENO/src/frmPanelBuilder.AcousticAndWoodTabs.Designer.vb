Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Ex_Fabric_CorridorWidth0.Size = New System.Drawing.Size(115, 18)
        Ex_Fabric_CorridorWidth0.TabIndex = 64
        Ex_Fabric_CorridorWidth0.TabStop = False
        Ex_Fabric_CorridorWidth0.Tag = "0"
        Me.Tab_Page7.Controls.Add(Me.TabPage15)
        Me.Tab_Page7.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page7.Name = "Tab_Page7"
        Me.Tab_Page7.Padding = New System.Drawing.Point(116, 3)
        Me.Tab_Page7.SelectedIndex = 0
        Me.Tab_Page7.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page7.TabIndex = 71
        Me.Tab_Page7.TabStop = False
        Me.Tab_Page7.Tag = "7"
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.White
        Me.TabPage15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage15.Controls.Add(Me.Label14)
        Me.TabPage15.Controls.Add(Me.Ex_Door)
        Me.TabPage15.Controls.Add(Me.PanelOptions2)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(285, 349)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Door Panel"
        '
        'Label14
        '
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
        '
        'Ex_Door
        '
        Me.Ex_Door.Image = CType(resources.GetObject("Ex_Door.Image"), System.Drawing.Image)
        Me.Ex_Door.Location = New System.Drawing.Point(113, 83)
        Me.Ex_Door.Name = "Ex_Door"
        Me.Ex_Door.Size = New System.Drawing.Size(56, 150)
        Me.Ex_Door.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Door.TabIndex = 65
        Me.Ex_Door.TabStop = False
        Me.Ex_Door.Tag = ""
        '
        'PanelOptions2
        '
        Me.PanelOptions2.Location = New System.Drawing.Point(266, 0)
        Me.PanelOptions2.Name = "PanelOptions2"
        Me.PanelOptions2.Size = New System.Drawing.Size(17, 16)
        Me.PanelOptions2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PanelOptions2.TabIndex = 57
        Me.PanelOptions2.TabStop = False
        Me.PanelOptions2.Tag = "2"
        '
        'Tab_Page1
        '
        Me.Tab_Page1.Controls.Add(Me.Acoustic)
        Me.Tab_Page1.Controls.Add(Me.ASquare)
        Me.Tab_Page1.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page1.Name = "Tab_Page1"
        Me.Tab_Page1.Padding = New System.Drawing.Point(56, 3)
        Me.Tab_Page1.SelectedIndex = 0
        Me.Tab_Page1.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page1.TabIndex = 72
        Me.Tab_Page1.TabStop = False
        Me.Tab_Page1.Tag = "1"
        '
        'Acoustic
        '
        Me.Acoustic.AutoScroll = True
        Me.Acoustic.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.Acoustic.BackColor = System.Drawing.Color.White
        Me.Acoustic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Acoustic.Controls.Add(Me.Label194)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic4)
        Me.Acoustic.Controls.Add(Me.Label192)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic2)
        Me.Acoustic.Controls.Add(Me.Label193)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic1)
        Me.Acoustic.Controls.Add(Me.Label9)
        Me.Acoustic.Controls.Add(Me.Label4)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic12)
        Me.Acoustic.Controls.Add(Me.Label24)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic10)
        Me.Acoustic.Controls.Add(Me.Label25)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic8)
        Me.Acoustic.Controls.Add(Me.Label23)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic6)
        Me.Acoustic.Controls.Add(Me.Label8)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic3)
        Me.Acoustic.Controls.Add(Me.Label2)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic0)
        Me.Acoustic.Location = New System.Drawing.Point(4, 22)
        Me.Acoustic.Name = "Acoustic"
        Me.Acoustic.Padding = New System.Windows.Forms.Padding(3)
        Me.Acoustic.Size = New System.Drawing.Size(285, 349)
        Me.Acoustic.TabIndex = 0
        Me.Acoustic.Text = "KES"
        Me.Acoustic.ToolTipText = "Acoustic Element"
        Me.Acoustic.UseVisualStyleBackColor = True
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Location = New System.Drawing.Point(187, 95)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(38, 13)
        Me.Label194.TabIndex = 69
        Me.Label194.Text = "21""  H"
        '
        'Ex_Acoustic4
        '
        Me.Ex_Acoustic4.Image = CType(resources.GetObject("Ex_Acoustic4.Image"), System.Drawing.Image)
        Me.Ex_Acoustic4.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Acoustic4.Name = "Ex_Acoustic4"
        Me.Ex_Acoustic4.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Acoustic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Acoustic4.TabIndex = 68
        Me.Ex_Acoustic4.TabStop = False
        Me.Ex_Acoustic4.Tag = "5"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Location = New System.Drawing.Point(56, 214)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(38, 13)
        Me.Label192.TabIndex = 67
        Me.Label192.Text = "12""  H"
        '
        'Ex_Acoustic2
        '
        Me.Ex_Acoustic2.Image = CType(resources.GetObject("Ex_Acoustic2.Image"), System.Drawing.Image)
        Me.Ex_Acoustic2.Location = New System.Drawing.Point(18, 174)
        Me.Ex_Acoustic2.Name = "Ex_Acoustic2"
        Me.Ex_Acoustic2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Acoustic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Acoustic2.TabIndex = 66
        Me.Ex_Acoustic2.TabStop = False
        Me.Ex_Acoustic2.Tag = "2"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Location = New System.Drawing.Point(58, 129)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(35, 13)
        Me.Label193.TabIndex = 65
        Me.Label193.Text = "9""  H "
        '
        'Ex_Acoustic1
        '
        Me.Ex_Acoustic1.Image = CType(resources.GetObject("Ex_Acoustic1.Image"), System.Drawing.Image)
        Me.Ex_Acoustic1.Location = New System.Drawing.Point(18, 98)
        Me.Ex_Acoustic1.Name = "Ex_Acoustic1"
        Me.Ex_Acoustic1.Size = New System.Drawing.Size(115, 27)
        Me.Ex_Acoustic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Acoustic1.TabIndex = 64
        Me.Ex_Acoustic1.TabStop = False
        Me.Ex_Acoustic1.Tag = "1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(79, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(124, 13)
        Me.Label9.TabIndex = 63
        Me.Label9.Text = "Acoustic Elements (KES)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(318, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "36""  H"
        '
        'Ex_Acoustic12
        '
        Me.Ex_Acoustic12.Image = CType(resources.GetObject("Ex_Acoustic12.Image"), System.Drawing.Image)
        Me.Ex_Acoustic12.Location = New System.Drawing.Point(280, 171)
        Me.Ex_Acoustic12.Name = "Ex_Acoustic12"
        Me.Ex_Acoustic12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Acoustic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic12.TabIndex = 61
        Me.Ex_Acoustic12.TabStop = False
        Me.Ex_Acoustic12.Tag = "12"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(318, 311)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(38, 13)
        Me.Label24.TabIndex = 60
        Me.Label24.Text = "45""  H"
        '
        'Ex_Acoustic10
        '
        Me.Ex_Acoustic10.Image = CType(resources.GetObject("Ex_Acoustic10.Image"), System.Drawing.Image)
        Me.Ex_Acoustic10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Acoustic10.Name = "Ex_Acoustic10"
        Me.Ex_Acoustic10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Acoustic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic10.TabIndex = 59
        Me.Ex_Acoustic10.TabStop = False
        Me.Ex_Acoustic10.Tag = "10"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(187, 311)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(38, 13)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "30""  H"
        '
        'Ex_Acoustic8
        '
        Me.Ex_Acoustic8.Image = CType(resources.GetObject("Ex_Acoustic8.Image"), System.Drawing.Image)
        Me.Ex_Acoustic8.Location = New System.Drawing.Point(149, 216)
        Me.Ex_Acoustic8.Name = "Ex_Acoustic8"
        Me.Ex_Acoustic8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Acoustic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic8.TabIndex = 57
        Me.Ex_Acoustic8.TabStop = False
        Me.Ex_Acoustic8.Tag = "8"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(187, 192)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 13)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "24""  H"
        '
        'Ex_Acoustic6
        '
        Me.Ex_Acoustic6.Image = CType(resources.GetObject("Ex_Acoustic6.Image"), System.Drawing.Image)
        Me.Ex_Acoustic6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Acoustic6.Name = "Ex_Acoustic6"
        Me.Ex_Acoustic6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Acoustic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic6.TabIndex = 55
        Me.Ex_Acoustic6.TabStop = False
        Me.Ex_Acoustic6.Tag = "6"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(56, 311)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "15""  H"
        '
        'Ex_Acoustic3
        '
        Me.Ex_Acoustic3.Image = CType(resources.GetObject("Ex_Acoustic3.Image"), System.Drawing.Image)
        Me.Ex_Acoustic3.Location = New System.Drawing.Point(18, 261)
        Me.Ex_Acoustic3.Name = "Ex_Acoustic3"
        Me.Ex_Acoustic3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Acoustic3.TabIndex = 53
        Me.Ex_Acoustic3.TabStop = False
        Me.Ex_Acoustic3.Tag = "3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(58, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "6""  H "
        '
        'Ex_Acoustic0
        '
        Me.Ex_Acoustic0.Image = CType(resources.GetObject("Ex_Acoustic0.Image"), System.Drawing.Image)
        Me.Ex_Acoustic0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Acoustic0.Name = "Ex_Acoustic0"
        Me.Ex_Acoustic0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Acoustic0.TabIndex = 51
        Me.Ex_Acoustic0.TabStop = False
        Me.Ex_Acoustic0.Tag = "0"
        '
        'ASquare
        '
        Me.ASquare.AutoScroll = True
        Me.ASquare.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.ASquare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ASquare.Controls.Add(Me.Label196)
        Me.ASquare.Controls.Add(Me.Ex_Acoustic_Corridor2)
        Me.ASquare.Controls.Add(Me.Label197)
        Me.ASquare.Controls.Add(Me.Ex_Acoustic_Corridor1)
        Me.ASquare.Controls.Add(Me.Label195)
        Me.ASquare.Controls.Add(Me.Ex_Acoustic_Corridor5)
        Me.ASquare.Controls.Add(Me.Label43)
        Me.ASquare.Controls.Add(Me.Label3)
        Me.ASquare.Controls.Add(Me.Ex_Acoustic_Corridor12)
        Me.ASquare.Controls.Add(Me.Label31)
        Me.ASquare.Controls.Add(Me.Ex_Acoustic_Corridor10)
        Me.ASquare.Controls.Add(Me.Label32)
        Me.ASquare.Controls.Add(Me.Ex_Acoustic_Corridor8)
        Me.ASquare.Controls.Add(Me.Label34)
        Me.ASquare.Controls.Add(Me.Ex_Acoustic_Corridor6)
        Me.ASquare.Controls.Add(Me.Label35)
        Me.ASquare.Controls.Add(Me.Ex_Acoustic_Corridor3)
        Me.ASquare.Controls.Add(Me.Label36)
        Me.ASquare.Controls.Add(Me.Ex_Acoustic_Corridor0)
        Me.ASquare.Location = New System.Drawing.Point(4, 22)
        Me.ASquare.Name = "ASquare"
        Me.ASquare.Size = New System.Drawing.Size(285, 349)
        Me.ASquare.TabIndex = 2
        Me.ASquare.Text = "KESC"
        Me.ASquare.ToolTipText = "Acoustic Element - Corridor Width"
        Me.ASquare.UseVisualStyleBackColor = True
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Location = New System.Drawing.Point(56, 214)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(38, 13)
        Me.Label196.TabIndex = 75
        Me.Label196.Text = "12""  H"
        '
        'Ex_Acoustic_Corridor2
        '
        Me.Ex_Acoustic_Corridor2.Image = CType(resources.GetObject("Ex_Acoustic_Corridor2.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Corridor2.Location = New System.Drawing.Point(18, 174)
        Me.Ex_Acoustic_Corridor2.Name = "Ex_Acoustic_Corridor2"
        Me.Ex_Acoustic_Corridor2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Acoustic_Corridor2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Acoustic_Corridor2.TabIndex = 74
        Me.Ex_Acoustic_Corridor2.TabStop = False
        Me.Ex_Acoustic_Corridor2.Tag = "2"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.BackColor = System.Drawing.Color.Transparent
        Me.Label197.Location = New System.Drawing.Point(58, 129)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(35, 13)
        Me.Label197.TabIndex = 73
        Me.Label197.Text = "9""  H "
        '
        'Ex_Acoustic_Corridor1
        '
        Me.Ex_Acoustic_Corridor1.Image = CType(resources.GetObject("Ex_Acoustic_Corridor1.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Corridor1.Location = New System.Drawing.Point(18, 98)
        Me.Ex_Acoustic_Corridor1.Name = "Ex_Acoustic_Corridor1"
        Me.Ex_Acoustic_Corridor1.Size = New System.Drawing.Size(115, 27)
        Me.Ex_Acoustic_Corridor1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Acoustic_Corridor1.TabIndex = 72
        Me.Ex_Acoustic_Corridor1.TabStop = False
        Me.Ex_Acoustic_Corridor1.Tag = "1"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Location = New System.Drawing.Point(187, 95)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(38, 13)
        Me.Label195.TabIndex = 71
        Me.Label195.Text = "21""  H"
        '
        'Ex_Acoustic_Corridor5
        '
        Me.Ex_Acoustic_Corridor5.Image = CType(resources.GetObject("Ex_Acoustic_Corridor5.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Corridor5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Acoustic_Corridor5.Name = "Ex_Acoustic_Corridor5"
        Me.Ex_Acoustic_Corridor5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Acoustic_Corridor5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Acoustic_Corridor5.TabIndex = 70
        Me.Ex_Acoustic_Corridor5.TabStop = False
        Me.Ex_Acoustic_Corridor5.Tag = "5"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(38, 7)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(207, 13)
        Me.Label43.TabIndex = 64
        Me.Label43.Text = "Acoustic Elements - Corridor Width (KESC)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(318, 311)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "45""  H"
        '
        'Ex_Acoustic_Corridor12
        '
        Me.Ex_Acoustic_Corridor12.Image = CType(resources.GetObject("Ex_Acoustic_Corridor12.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Corridor12.Location = New System.Drawing.Point(280, 171)
        Me.Ex_Acoustic_Corridor12.Name = "Ex_Acoustic_Corridor12"
        Me.Ex_Acoustic_Corridor12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Acoustic_Corridor12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_Corridor12.TabIndex = 62
        Me.Ex_Acoustic_Corridor12.TabStop = False
        Me.Ex_Acoustic_Corridor12.Tag = "12"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(318, 142)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(38, 13)
        Me.Label31.TabIndex = 61
        Me.Label31.Text = "36""  H"
        '
        'Ex_Acoustic_Corridor10
        '
        Me.Ex_Acoustic_Corridor10.Image = CType(resources.GetObject("Ex_Acoustic_Corridor10.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Corridor10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Acoustic_Corridor10.Name = "Ex_Acoustic_Corridor10"
        Me.Ex_Acoustic_Corridor10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Acoustic_Corridor10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_Corridor10.TabIndex = 60
        Me.Ex_Acoustic_Corridor10.TabStop = False
        Me.Ex_Acoustic_Corridor10.Tag = "10"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(187, 311)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 13)
        Me.Label32.TabIndex = 59
        Me.Label32.Text = "30""  H"
        '
        'Ex_Acoustic_Corridor8
        '
        Me.Ex_Acoustic_Corridor8.Image = CType(resources.GetObject("Ex_Acoustic_Corridor8.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Corridor8.Location = New System.Drawing.Point(149, 216)
        Me.Ex_Acoustic_Corridor8.Name = "Ex_Acoustic_Corridor8"
        Me.Ex_Acoustic_Corridor8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Acoustic_Corridor8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_Corridor8.TabIndex = 58
        Me.Ex_Acoustic_Corridor8.TabStop = False
        Me.Ex_Acoustic_Corridor8.Tag = "8"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(187, 192)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(38, 13)
        Me.Label34.TabIndex = 57
        Me.Label34.Text = "24""  H"
        '
        'Ex_Acoustic_Corridor6
        '
        Me.Ex_Acoustic_Corridor6.Image = CType(resources.GetObject("Ex_Acoustic_Corridor6.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Corridor6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Acoustic_Corridor6.Name = "Ex_Acoustic_Corridor6"
        Me.Ex_Acoustic_Corridor6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Acoustic_Corridor6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_Corridor6.TabIndex = 56
        Me.Ex_Acoustic_Corridor6.TabStop = False
        Me.Ex_Acoustic_Corridor6.Tag = "6"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Location = New System.Drawing.Point(56, 311)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(38, 13)
        Me.Label35.TabIndex = 55
        Me.Label35.Text = "15""  H"
        '
        'Ex_Acoustic_Corridor3
        '
        Me.Ex_Acoustic_Corridor3.Image = CType(resources.GetObject("Ex_Acoustic_Corridor3.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Corridor3.Location = New System.Drawing.Point(18, 261)
        Me.Ex_Acoustic_Corridor3.Name = "Ex_Acoustic_Corridor3"
        Me.Ex_Acoustic_Corridor3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Acoustic_Corridor3.TabIndex = 54
        Me.Ex_Acoustic_Corridor3.TabStop = False
        Me.Ex_Acoustic_Corridor3.Tag = "3"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Location = New System.Drawing.Point(58, 52)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(32, 13)
        Me.Label36.TabIndex = 53
        Me.Label36.Text = "6""  H"
        '
        'Ex_Acoustic_Corridor0
        '
        Me.Ex_Acoustic_Corridor0.Image = CType(resources.GetObject("Ex_Acoustic_Corridor0.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Corridor0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Acoustic_Corridor0.Name = "Ex_Acoustic_Corridor0"
        Me.Ex_Acoustic_Corridor0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Acoustic_Corridor0.TabIndex = 52
        Me.Ex_Acoustic_Corridor0.TabStop = False
        Me.Ex_Acoustic_Corridor0.Tag = "0"
        '
        'Tab_Page4
        '
        Me.Tab_Page4.Controls.Add(Me.TabPage5)
        Me.Tab_Page4.Controls.Add(Me.TabPage3)
        Me.Tab_Page4.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page4.Name = "Tab_Page4"
        Me.Tab_Page4.Padding = New System.Drawing.Point(53, 3)
        Me.Tab_Page4.SelectedIndex = 0
        Me.Tab_Page4.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page4.TabIndex = 84
        Me.Tab_Page4.TabStop = False
        Me.Tab_Page4.Tag = "4"
        '
        'TabPage5
        '
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.Label226)
        Me.TabPage5.Controls.Add(Me.Ex_Wood9)
        Me.TabPage5.Controls.Add(Me.Label184)
        Me.TabPage5.Controls.Add(Me.Ex_Wood15)
        Me.TabPage5.Controls.Add(Me.Label187)
        Me.TabPage5.Controls.Add(Me.Ex_Wood6)
        Me.TabPage5.Controls.Add(Me.Label188)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(285, 349)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "EKWD"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Location = New System.Drawing.Point(58, 130)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(35, 13)
        Me.Label226.TabIndex = 82
        Me.Label226.Text = "9""  H "
        '
        'Ex_Wood9
        '
        Me.Ex_Wood9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood9.Image = CType(resources.GetObject("Ex_Wood9.Image"), System.Drawing.Image)
        Me.Ex_Wood9.Location = New System.Drawing.Point(18, 98)
        Me.Ex_Wood9.Name = "Ex_Wood9"
        Me.Ex_Wood9.Size = New System.Drawing.Size(115, 27)
        Me.Ex_Wood9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Wood9.TabIndex = 81
        Me.Ex_Wood9.TabStop = False
        Me.Ex_Wood9.Tag = "1"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Location = New System.Drawing.Point(72, 7)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(124, 13)
        Me.Label184.TabIndex = 51
        Me.Label184.Text = "Wood Elements (KEWD)"
        '
        'Ex_Wood15
        '
        Me.Ex_Wood15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood15.Image = CType(resources.GetObject("Ex_Wood15.Image"), System.Drawing.Image)
        Me.Ex_Wood15.Location = New System.Drawing.Point(18, 183)
        Me.Ex_Wood15.Name = "Ex_Wood15"
        Me.Ex_Wood15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Wood15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Wood15.TabIndex = 25
        Me.Ex_Wood15.TabStop = False
        Me.Ex_Wood15.Tag = "3"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Location = New System.Drawing.Point(56, 234)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(38, 13)
        Me.Label187.TabIndex = 26
        Me.Label187.Text = "15""  H"
        '
        'Ex_Wood6
        '
        Me.Ex_Wood6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood6.Image = CType(resources.GetObject("Ex_Wood6.Image"), System.Drawing.Image)
        Me.Ex_Wood6.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Wood6.Name = "Ex_Wood6"
        Me.Ex_Wood6.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Wood6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Wood6.TabIndex = 23
        Me.Ex_Wood6.TabStop = False
        Me.Ex_Wood6.Tag = "0"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Location = New System.Drawing.Point(59, 52)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(32, 13)
        Me.Label188.TabIndex = 24
        Me.Label188.Text = "6""  H"
        '
        'TabPage3
        '
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.Label227)
        Me.TabPage3.Controls.Add(Me.Label185)
        Me.TabPage3.Controls.Add(Me.Label186)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor9)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor15)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor6)
        Me.TabPage3.Controls.Add(Me.Label183)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(285, 349)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "KEWDC"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.BackColor = System.Drawing.Color.Transparent
        Me.Label227.Location = New System.Drawing.Point(58, 130)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(35, 13)
        Me.Label227.TabIndex = 84
        Me.Label227.Text = "9""  H "
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Location = New System.Drawing.Point(40, 7)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(207, 13)
        Me.Label185.TabIndex = 52
        Me.Label185.Text = "Wood Elements - Corridor Width (KEWDC)"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.BackColor = System.Drawing.Color.Transparent
        Me.Label186.Location = New System.Drawing.Point(59, 52)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(32, 13)
        Me.Label186.TabIndex = 24
        Me.Label186.Text = "6""  H"
        '
        'Ex_WoodCorridor9
        '
        Me.Ex_WoodCorridor9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor9.Image = CType(resources.GetObject("Ex_WoodCorridor9.Image"), System.Drawing.Image)
        Me.Ex_WoodCorridor9.Location = New System.Drawing.Point(18, 98)
        Me.Ex_WoodCorridor9.Name = "Ex_WoodCorridor9"
        Me.Ex_WoodCorridor9.Size = New System.Drawing.Size(115, 27)
        Me.Ex_WoodCorridor9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_WoodCorridor9.TabIndex = 83
        Me.Ex_WoodCorridor9.TabStop = False
        Me.Ex_WoodCorridor9.Tag = "1"
        '
        'Ex_WoodCorridor15
        '
        Me.Ex_WoodCorridor15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor15.Image = CType(resources.GetObject("Ex_WoodCorridor15.Image"), System.Drawing.Image)
        Me.Ex_WoodCorridor15.Location = New System.Drawing.Point(18, 183)
        Me.Ex_WoodCorridor15.Name = "Ex_WoodCorridor15"
        Me.Ex_WoodCorridor15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_WoodCorridor15.TabIndex = 25
        Me.Ex_WoodCorridor15.TabStop = False
        Me.Ex_WoodCorridor15.Tag = "3"
        '
        'Ex_WoodCorridor6
        '
        Me.Ex_WoodCorridor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor6.Image = CType(resources.GetObject("Ex_WoodCorridor6.Image"), System.Drawing.Image)
        Me.Ex_WoodCorridor6.Location = New System.Drawing.Point(18, 31)
        Me.Ex_WoodCorridor6.Name = "Ex_WoodCorridor6"
        Me.Ex_WoodCorridor6.Size = New System.Drawing.Size(115, 18)
        Me.Ex_WoodCorridor6.TabIndex = 23
        Me.Ex_WoodCorridor6.TabStop = False
        Me.Ex_WoodCorridor6.Tag = "0"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Location = New System.Drawing.Point(56, 234)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(38, 13)
        Me.Label183.TabIndex = 53
        Me.Label183.Text = "15""  H"
        '
        'Tab_Page2
        '
        Me.Tab_Page2.Controls.Add(Me.TabPage14)
        Me.Tab_Page2.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page2.Name = "Tab_Page2"
        Me.Tab_Page2.Padding = New System.Drawing.Point(127, 3)
        Me.Tab_Page2.SelectedIndex = 0
        Me.Tab_Page2.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page2.TabIndex = 76
        Me.Tab_Page2.TabStop = False
        Me.Tab_Page2.Tag = "2"
        '
        'TabPage14
        '
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage14.Controls.Add(Me.Label257)
        Me.TabPage14.Controls.Add(Me.Label237)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory2)
        Me.TabPage14.Controls.Add(Me.Label11)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory0)
        Me.TabPage14.Controls.Add(Me.Label177)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory3)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(285, 349)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "KEL"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.Location = New System.Drawing.Point(77, 7)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(129, 13)
        Me.Label257.TabIndex = 96
        Me.Label257.Text = "Accessory  Element (KEL)"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.BackColor = System.Drawing.Color.Transparent
        Me.Label237.Location = New System.Drawing.Point(56, 137)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(38, 13)
        Me.Label237.TabIndex = 95
        Me.Label237.Text = "12""  H"
        '
        'Ex_Accessory2
        '
        Me.Ex_Accessory2.Image = CType(resources.GetObject("Ex_Accessory2.Image"), System.Drawing.Image)
        Me.Ex_Accessory2.Location = New System.Drawing.Point(18, 98)
        Me.Ex_Accessory2.Name = "Ex_Accessory2"
        Me.Ex_Accessory2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Accessory2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Accessory2.TabIndex = 94
        Me.Ex_Accessory2.TabStop = False
        Me.Ex_Accessory2.Tag = "2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(58, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "6""  H "
        '
        'Ex_Accessory0
        '
        Me.Ex_Accessory0.Image = CType(resources.GetObject("Ex_Accessory0.Image"), System.Drawing.Image)
        Me.Ex_Accessory0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Accessory0.Name = "Ex_Accessory0"
        Me.Ex_Accessory0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Accessory0.TabIndex = 92
        Me.Ex_Accessory0.TabStop = False
        Me.Ex_Accessory0.Tag = "0"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Location = New System.Drawing.Point(56, 234)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(38, 13)
        Me.Label177.TabIndex = 91
        Me.Label177.Text = "15""  H"
        '
        'Ex_Accessory3
        '
        Me.Ex_Accessory3.Image = CType(resources.GetObject("Ex_Accessory3.Image"), System.Drawing.Image)
        Me.Ex_Accessory3.Location = New System.Drawing.Point(18, 183)
        Me.Ex_Accessory3.Name = "Ex_Accessory3"
        Me.Ex_Accessory3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Accessory3.TabIndex = 90
        Me.Ex_Accessory3.TabStop = False
        Me.Ex_Accessory3.Tag = "3"
        '
        'Tab_Page0
        '
        Me.Tab_Page0.Controls.Add(Me.TabPage21)
        Me.Tab_Page0.Controls.Add(Me.TabPage9)
        Me.Tab_Page0.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page0.Name = "Tab_Page0"
        Me.Tab_Page0.Padding = New System.Drawing.Point(55, 3)
        Me.Tab_Page0.SelectedIndex = 0
        Me.Tab_Page0.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page0.TabIndex = 79
        Me.Tab_Page0.TabStop = False
        Me.Tab_Page0.Tag = "0"
        '
        'TabPage21
        '
        Me.TabPage21.AutoScroll = True
        Me.TabPage21.BackColor = System.Drawing.Color.White
        Me.TabPage21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage21.Controls.Add(Me.Label255)
        Me.TabPage21.Controls.Add(Me.Ex_Architectural_Floor29)
        Me.TabPage21.Controls.Add(Me.Label90)
        Me.TabPage21.Controls.Add(Me.Ex_Architectural_Floor20)
        Me.TabPage21.Controls.Add(Me.Label91)
        Me.TabPage21.Controls.Add(Me.Label93)
        Me.TabPage21.Controls.Add(Me.Label92)
        Me.TabPage21.Controls.Add(Me.Ex_Architectural_Floor35)
        Me.TabPage21.Controls.Add(Me.Ex_Architectural_Floor41)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(285, 349)
        Me.TabPage21.TabIndex = 0
        Me.TabPage21.Text = "KERFS"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.BackColor = System.Drawing.Color.Transparent
        Me.Label255.Location = New System.Drawing.Point(187, 123)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(38, 13)
        Me.Label255.TabIndex = 73
        Me.Label255.Text = "29""  H"
        '
        'Ex_Architectural_Floor29
        '
        Me.Ex_Architectural_Floor29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_Floor29.Image = CType(resources.GetObject("Ex_Architectural_Floor29.Image"), System.Drawing.Image)
        Me.Ex_Architectural_Floor29.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Architectural_Floor29.Name = "Ex_Architectural_Floor29"
        Me.Ex_Architectural_Floor29.Size = New System.Drawing.Size(115, 87)
        Me.Ex_Architectural_Floor29.TabIndex = 72
        Me.Ex_Architectural_Floor29.TabStop = False
        Me.Ex_Architectural_Floor29.Tag = "7"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Location = New System.Drawing.Point(187, 311)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(38, 13)
        Me.Label90.TabIndex = 71
        Me.Label90.Text = "41""  H"
        '
        'Ex_Architectural_Floor20
        '
        Me.Ex_Architectural_Floor20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_Floor20.Image = CType(resources.GetObject("Ex_Architectural_Floor20.Image"), System.Drawing.Image)
        Me.Ex_Architectural_Floor20.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Architectural_Floor20.Name = "Ex_Architectural_Floor20"
        Me.Ex_Architectural_Floor20.Size = New System.Drawing.Size(115, 60)
        Me.Ex_Architectural_Floor20.TabIndex = 66
        Me.Ex_Architectural_Floor20.TabStop = False
        Me.Ex_Architectural_Floor20.Tag = "4"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Location = New System.Drawing.Point(56, 311)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(38, 13)
        Me.Label91.TabIndex = 70
        Me.Label91.Text = "35""  H"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Location = New System.Drawing.Point(33, 7)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(216, 13)
        Me.Label93.TabIndex = 65
        Me.Label93.Text = "Architectural Elements - Floor-Flush (KERFS)"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Location = New System.Drawing.Point(56, 96)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(38, 13)
        Me.Label92.TabIndex = 69
        Me.Label92.Text = "20""  H"
        '
        'Ex_Architectural_Floor35
        '
        Me.Ex_Architectural_Floor35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_Floor35.Image = CType(resources.GetObject("Ex_Architectural_Floor35.Image"), System.Drawing.Image)
        Me.Ex_Architectural_Floor35.Location = New System.Drawing.Point(18, 201)
        Me.Ex_Architectural_Floor35.Name = "Ex_Architectural_Floor35"
        Me.Ex_Architectural_Floor35.Size = New System.Drawing.Size(115, 105)
        Me.Ex_Architectural_Floor35.TabIndex = 67
        Me.Ex_Architectural_Floor35.TabStop = False
        Me.Ex_Architectural_Floor35.Tag = "9"
        '
        'Ex_Architectural_Floor41
        '
        Me.Ex_Architectural_Floor41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_Floor41.Image = CType(resources.GetObject("Ex_Architectural_Floor41.Image"), System.Drawing.Image)
        Me.Ex_Architectural_Floor41.Location = New System.Drawing.Point(149, 183)
        Me.Ex_Architectural_Floor41.Name = "Ex_Architectural_Floor41"
        Me.Ex_Architectural_Floor41.Size = New System.Drawing.Size(115, 123)
        Me.Ex_Architectural_Floor41.TabIndex = 68
        Me.Ex_Architectural_Floor41.TabStop = False
        Me.Ex_Architectural_Floor41.Tag = "11"
        '
        'TabPage9
        '
        Me.TabPage9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9.Controls.Add(Me.Label256)
        Me.TabPage9.Controls.Add(Me.Ex_Arch_Floor_Corridor29)
        Me.TabPage9.Controls.Add(Me.Label218)
        Me.TabPage9.Controls.Add(Me.Ex_Arch_Floor_Corridor20)
        Me.TabPage9.Controls.Add(Me.Label219)
        Me.TabPage9.Controls.Add(Me.Label221)
        Me.TabPage9.Controls.Add(Me.Label220)
        Me.TabPage9.Controls.Add(Me.Ex_Arch_Floor_Corridor35)
        Me.TabPage9.Controls.Add(Me.Ex_Arch_Floor_Corridor41)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(285, 349)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "KERFC"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.Location = New System.Drawing.Point(187, 123)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(38, 13)
        Me.Label256.TabIndex = 80
        Me.Label256.Text = "29""  H"
        '
        'Ex_Arch_Floor_Corridor29
        '
        Me.Ex_Arch_Floor_Corridor29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Arch_Floor_Corridor29.Image = CType(resources.GetObject("Ex_Arch_Floor_Corridor29.Image"), System.Drawing.Image)
        Me.Ex_Arch_Floor_Corridor29.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Arch_Floor_Corridor29.Name = "Ex_Arch_Floor_Corridor29"
        Me.Ex_Arch_Floor_Corridor29.Size = New System.Drawing.Size(115, 87)
        Me.Ex_Arch_Floor_Corridor29.TabIndex = 79
        Me.Ex_Arch_Floor_Corridor29.TabStop = False
        Me.Ex_Arch_Floor_Corridor29.Tag = "7"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.BackColor = System.Drawing.Color.Transparent
        Me.Label218.Location = New System.Drawing.Point(187, 311)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(38, 13)
        Me.Label218.TabIndex = 78
        Me.Label218.Text = "41""  H"
        '
        'Ex_Arch_Floor_Corridor20
        '
        Me.Ex_Arch_Floor_Corridor20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Arch_Floor_Corridor20.Image = CType(resources.GetObject("Ex_Arch_Floor_Corridor20.Image"), System.Drawing.Image)
        Me.Ex_Arch_Floor_Corridor20.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Arch_Floor_Corridor20.Name = "Ex_Arch_Floor_Corridor20"
        Me.Ex_Arch_Floor_Corridor20.Size = New System.Drawing.Size(115, 60)
        Me.Ex_Arch_Floor_Corridor20.TabIndex = 73
        Me.Ex_Arch_Floor_Corridor20.TabStop = False
        Me.Ex_Arch_Floor_Corridor20.Tag = "4"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.BackColor = System.Drawing.Color.Transparent
        Me.Label219.Location = New System.Drawing.Point(56, 311)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(38, 13)
        Me.Label219.TabIndex = 77
        Me.Label219.Text = "35""  H"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.BackColor = System.Drawing.Color.Transparent
        Me.Label221.Location = New System.Drawing.Point(12, 7)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(258, 13)
        Me.Label221.TabIndex = 72
        Me.Label221.Text = "Arch. Elements - Floor-Flush - Corridor Width (KERFC)"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.BackColor = System.Drawing.Color.Transparent
        Me.Label220.Location = New System.Drawing.Point(56, 96)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(38, 13)
        Me.Label220.TabIndex = 76
        Me.Label220.Text = "20""  H"
        '
        'Ex_Arch_Floor_Corridor35
        '
        Me.Ex_Arch_Floor_Corridor35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Arch_Floor_Corridor35.Image = CType(resources.GetObject("Ex_Arch_Floor_Corridor35.Image"), System.Drawing.Image)
        Me.Ex_Arch_Floor_Corridor35.Location = New System.Drawing.Point(18, 201)
        Me.Ex_Arch_Floor_Corridor35.Name = "Ex_Arch_Floor_Corridor35"
        Me.Ex_Arch_Floor_Corridor35.Size = New System.Drawing.Size(115, 105)
        Me.Ex_Arch_Floor_Corridor35.TabIndex = 74
        Me.Ex_Arch_Floor_Corridor35.TabStop = False
        Me.Ex_Arch_Floor_Corridor35.Tag = "9"
        '
        'Ex_Arch_Floor_Corridor41
        '
        Me.Ex_Arch_Floor_Corridor41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Arch_Floor_Corridor41.Image = CType(resources.GetObject("Ex_Arch_Floor_Corridor41.Image"), System.Drawing.Image)
        Me.Ex_Arch_Floor_Corridor41.Location = New System.Drawing.Point(149, 183)
        Me.Ex_Arch_Floor_Corridor41.Name = "Ex_Arch_Floor_Corridor41"
        Me.Ex_Arch_Floor_Corridor41.Size = New System.Drawing.Size(115, 123)
        Me.Ex_Arch_Floor_Corridor41.TabIndex = 75
        Me.Ex_Arch_Floor_Corridor41.TabStop = False
        Me.Ex_Arch_Floor_Corridor41.Tag = "11"
        '
        'StatusBar
        '
        Me.StatusBar.AllowMerge = False
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel0, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.picStatusBarColor, Me.ToolStripStatusLabel1})
        Me.StatusBar.Location = New System.Drawing.Point(0, 524)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(853, 24)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.Stretch = False
        Me.StatusBar.TabIndex = 167
        '
        'ToolStripStatusLabel0
        '
        Me.ToolStripStatusLabel0.AutoSize = False
        Me.ToolStripStatusLabel0.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel0.Image = CType(resources.GetObject("ToolStripStatusLabel0.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel0.Name = "ToolStripStatusLabel0"
        Me.ToolStripStatusLabel0.Size = New System.Drawing.Size(700, 19)
    End Sub

End Class
