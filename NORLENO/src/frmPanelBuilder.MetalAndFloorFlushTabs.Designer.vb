Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.TabPage39.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage39.Controls.Add(Me.Label272)
        Me.TabPage39.Controls.Add(Me.Label178)
        Me.TabPage39.Controls.Add(Me.ex_Metal_Power2)
        Me.TabPage39.Controls.Add(Me.ex_Metal_Power10)
        Me.TabPage39.Controls.Add(Me.Label179)
        Me.TabPage39.Controls.Add(Me.ex_Metal_Power1)
        Me.TabPage39.Controls.Add(Me.Label264)
        Me.TabPage39.Controls.Add(Me.ex_Metal_Power5)
        Me.TabPage39.Controls.Add(Me.Label265)
        Me.TabPage39.Controls.Add(Me.ex_Metal_Power6)
        Me.TabPage39.Controls.Add(Me.Label267)
        Me.TabPage39.Controls.Add(Me.Label270)
        Me.TabPage39.Controls.Add(Me.ex_Metal_Power8)
        Me.TabPage39.Controls.Add(Me.Label271)
        Me.TabPage39.Controls.Add(Me.ex_Metal_Power3)
        Me.TabPage39.Location = New System.Drawing.Point(4, 22)
        Me.TabPage39.Name = "TabPage39"
        Me.TabPage39.Size = New System.Drawing.Size(285, 349)
        Me.TabPage39.TabIndex = 4
        Me.TabPage39.Text = "KEMD"
        Me.TabPage39.UseVisualStyleBackColor = True
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.BackColor = System.Drawing.Color.Transparent
        Me.Label272.Location = New System.Drawing.Point(319, 164)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(38, 13)
        Me.Label272.TabIndex = 119
        Me.Label272.Text = "36""  H"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Location = New System.Drawing.Point(187, 88)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(38, 13)
        Me.Label178.TabIndex = 117
        Me.Label178.Text = "12""  H"
        '
        'ex_Metal_Power2
        '
        Me.ex_Metal_Power2.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_Power2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_Power2.Image = CType(resources.GetObject("ex_Metal_Power2.Image"), System.Drawing.Image)
        Me.ex_Metal_Power2.Location = New System.Drawing.Point(149, 50)
        Me.ex_Metal_Power2.Name = "ex_Metal_Power2"
        Me.ex_Metal_Power2.Size = New System.Drawing.Size(115, 36)
        Me.ex_Metal_Power2.TabIndex = 116
        Me.ex_Metal_Power2.TabStop = False
        Me.ex_Metal_Power2.Tag = "2"
        '
        'ex_Metal_Power10
        '
        Me.ex_Metal_Power10.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_Power10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_Power10.Image = CType(resources.GetObject("ex_Metal_Power10.Image"), System.Drawing.Image)
        Me.ex_Metal_Power10.Location = New System.Drawing.Point(280, 50)
        Me.ex_Metal_Power10.Name = "ex_Metal_Power10"
        Me.ex_Metal_Power10.Size = New System.Drawing.Size(117, 108)
        Me.ex_Metal_Power10.TabIndex = 118
        Me.ex_Metal_Power10.TabStop = False
        Me.ex_Metal_Power10.Tag = "10"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Location = New System.Drawing.Point(58, 78)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(35, 13)
        Me.Label179.TabIndex = 115
        Me.Label179.Text = "9""  H "
        '
        'ex_Metal_Power1
        '
        Me.ex_Metal_Power1.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_Power1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_Power1.Image = CType(resources.GetObject("ex_Metal_Power1.Image"), System.Drawing.Image)
        Me.ex_Metal_Power1.Location = New System.Drawing.Point(18, 50)
        Me.ex_Metal_Power1.Name = "ex_Metal_Power1"
        Me.ex_Metal_Power1.Size = New System.Drawing.Size(115, 27)
        Me.ex_Metal_Power1.TabIndex = 114
        Me.ex_Metal_Power1.TabStop = False
        Me.ex_Metal_Power1.Tag = "1"
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.BackColor = System.Drawing.Color.Transparent
        Me.Label264.Location = New System.Drawing.Point(187, 185)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(38, 13)
        Me.Label264.TabIndex = 113
        Me.Label264.Text = "21""  H"
        '
        'ex_Metal_Power5
        '
        Me.ex_Metal_Power5.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_Power5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_Power5.Image = CType(resources.GetObject("ex_Metal_Power5.Image"), System.Drawing.Image)
        Me.ex_Metal_Power5.Location = New System.Drawing.Point(149, 119)
        Me.ex_Metal_Power5.Name = "ex_Metal_Power5"
        Me.ex_Metal_Power5.Size = New System.Drawing.Size(115, 63)
        Me.ex_Metal_Power5.TabIndex = 112
        Me.ex_Metal_Power5.TabStop = False
        Me.ex_Metal_Power5.Tag = "5"
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.BackColor = System.Drawing.Color.Transparent
        Me.Label265.Location = New System.Drawing.Point(56, 311)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(38, 13)
        Me.Label265.TabIndex = 111
        Me.Label265.Text = "24""  H"
        '
        'ex_Metal_Power6
        '
        Me.ex_Metal_Power6.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_Power6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_Power6.Image = CType(resources.GetObject("ex_Metal_Power6.Image"), System.Drawing.Image)
        Me.ex_Metal_Power6.Location = New System.Drawing.Point(18, 234)
        Me.ex_Metal_Power6.Name = "ex_Metal_Power6"
        Me.ex_Metal_Power6.Size = New System.Drawing.Size(115, 72)
        Me.ex_Metal_Power6.TabIndex = 110
        Me.ex_Metal_Power6.TabStop = False
        Me.ex_Metal_Power6.Tag = "6"
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.BackColor = System.Drawing.Color.Transparent
        Me.Label267.Location = New System.Drawing.Point(27, 7)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(229, 13)
        Me.Label267.TabIndex = 109
        Me.Label267.Text = "Metal Power/Communication Elements (KEMD)"
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.BackColor = System.Drawing.Color.Transparent
        Me.Label270.Location = New System.Drawing.Point(187, 311)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(38, 13)
        Me.Label270.TabIndex = 108
        Me.Label270.Text = "30""  H"
        '
        'ex_Metal_Power8
        '
        Me.ex_Metal_Power8.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_Power8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_Power8.Image = CType(resources.GetObject("ex_Metal_Power8.Image"), System.Drawing.Image)
        Me.ex_Metal_Power8.Location = New System.Drawing.Point(149, 216)
        Me.ex_Metal_Power8.Name = "ex_Metal_Power8"
        Me.ex_Metal_Power8.Size = New System.Drawing.Size(115, 90)
        Me.ex_Metal_Power8.TabIndex = 107
        Me.ex_Metal_Power8.TabStop = False
        Me.ex_Metal_Power8.Tag = "8"
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.BackColor = System.Drawing.Color.Transparent
        Me.Label271.Location = New System.Drawing.Point(56, 185)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(38, 13)
        Me.Label271.TabIndex = 106
        Me.Label271.Text = "15""  H"
        '
        'ex_Metal_Power3
        '
        Me.ex_Metal_Power3.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_Power3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_Power3.Image = CType(resources.GetObject("ex_Metal_Power3.Image"), System.Drawing.Image)
        Me.ex_Metal_Power3.Location = New System.Drawing.Point(18, 138)
        Me.ex_Metal_Power3.Name = "ex_Metal_Power3"
        Me.ex_Metal_Power3.Size = New System.Drawing.Size(115, 45)
        Me.ex_Metal_Power3.TabIndex = 105
        Me.ex_Metal_Power3.TabStop = False
        Me.ex_Metal_Power3.Tag = "3"
        '
        'Tab_Page17
        '
        Me.Tab_Page17.Controls.Add(Me.TabPage42)
        Me.Tab_Page17.Controls.Add(Me.TabPage43)
        Me.Tab_Page17.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page17.Name = "Tab_Page17"
        Me.Tab_Page17.Padding = New System.Drawing.Point(54, 3)
        Me.Tab_Page17.SelectedIndex = 0
        Me.Tab_Page17.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page17.TabIndex = 87
        Me.Tab_Page17.TabStop = False
        Me.Tab_Page17.Tag = "17"
        '
        'TabPage42
        '
        Me.TabPage42.AutoScroll = True
        Me.TabPage42.BackColor = System.Drawing.Color.White
        Me.TabPage42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage42.Controls.Add(Me.Label300)
        Me.TabPage42.Controls.Add(Me.ex_Metal_FS7)
        Me.TabPage42.Controls.Add(Me.Label301)
        Me.TabPage42.Controls.Add(Me.ex_Metal_FS4)
        Me.TabPage42.Controls.Add(Me.Label302)
        Me.TabPage42.Controls.Add(Me.Label303)
        Me.TabPage42.Controls.Add(Me.Label304)
        Me.TabPage42.Controls.Add(Me.ex_Metal_FS9)
        Me.TabPage42.Controls.Add(Me.ex_Metal_FS11)
        Me.TabPage42.Location = New System.Drawing.Point(4, 22)
        Me.TabPage42.Name = "TabPage42"
        Me.TabPage42.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage42.Size = New System.Drawing.Size(285, 349)
        Me.TabPage42.TabIndex = 0
        Me.TabPage42.Text = "KEMFS"
        Me.TabPage42.UseVisualStyleBackColor = True
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.BackColor = System.Drawing.Color.Transparent
        Me.Label300.Location = New System.Drawing.Point(187, 123)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(38, 13)
        Me.Label300.TabIndex = 68
        Me.Label300.Text = "29""  H"
        '
        'ex_Metal_FS7
        '
        Me.ex_Metal_FS7.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FS7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FS7.Location = New System.Drawing.Point(149, 31)
        Me.ex_Metal_FS7.Name = "ex_Metal_FS7"
        Me.ex_Metal_FS7.Size = New System.Drawing.Size(115, 87)
        Me.ex_Metal_FS7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Metal_FS7.TabIndex = 67
        Me.ex_Metal_FS7.TabStop = False
        Me.ex_Metal_FS7.Tag = "7"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.BackColor = System.Drawing.Color.Transparent
        Me.Label301.Location = New System.Drawing.Point(187, 311)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(38, 13)
        Me.Label301.TabIndex = 64
        Me.Label301.Text = "41""  H"
        '
        'ex_Metal_FS4
        '
        Me.ex_Metal_FS4.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FS4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FS4.Location = New System.Drawing.Point(18, 31)
        Me.ex_Metal_FS4.Name = "ex_Metal_FS4"
        Me.ex_Metal_FS4.Size = New System.Drawing.Size(115, 60)
        Me.ex_Metal_FS4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FS4.TabIndex = 59
        Me.ex_Metal_FS4.TabStop = False
        Me.ex_Metal_FS4.Tag = "4"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.BackColor = System.Drawing.Color.Transparent
        Me.Label302.Location = New System.Drawing.Point(56, 311)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(38, 13)
        Me.Label302.TabIndex = 63
        Me.Label302.Text = "35""  H"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.BackColor = System.Drawing.Color.Transparent
        Me.Label303.Location = New System.Drawing.Point(49, 7)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(184, 13)
        Me.Label303.TabIndex = 58
        Me.Label303.Text = "Metal Elements - Floor-Flush (KEMFS)"
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.BackColor = System.Drawing.Color.Transparent
        Me.Label304.Location = New System.Drawing.Point(56, 96)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(38, 13)
        Me.Label304.TabIndex = 62
        Me.Label304.Text = "20""  H"
        '
        'ex_Metal_FS9
        '
        Me.ex_Metal_FS9.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FS9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FS9.Location = New System.Drawing.Point(18, 201)
        Me.ex_Metal_FS9.Name = "ex_Metal_FS9"
        Me.ex_Metal_FS9.Size = New System.Drawing.Size(115, 105)
        Me.ex_Metal_FS9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FS9.TabIndex = 60
        Me.ex_Metal_FS9.TabStop = False
        Me.ex_Metal_FS9.Tag = "9"
        '
        'ex_Metal_FS11
        '
        Me.ex_Metal_FS11.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FS11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FS11.Location = New System.Drawing.Point(149, 183)
        Me.ex_Metal_FS11.Name = "ex_Metal_FS11"
        Me.ex_Metal_FS11.Size = New System.Drawing.Size(115, 123)
        Me.ex_Metal_FS11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FS11.TabIndex = 61
        Me.ex_Metal_FS11.TabStop = False
        Me.ex_Metal_FS11.Tag = "11"
        '
        'TabPage43
        '
        Me.TabPage43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage43.Controls.Add(Me.Label305)
        Me.TabPage43.Controls.Add(Me.ex_Metal_FSC7)
        Me.TabPage43.Controls.Add(Me.Label306)
        Me.TabPage43.Controls.Add(Me.ex_Metal_FSC4)
        Me.TabPage43.Controls.Add(Me.Label307)
        Me.TabPage43.Controls.Add(Me.Label308)
        Me.TabPage43.Controls.Add(Me.Label309)
        Me.TabPage43.Controls.Add(Me.ex_Metal_FSC9)
        Me.TabPage43.Controls.Add(Me.ex_Metal_FSC11)
        Me.TabPage43.Location = New System.Drawing.Point(4, 22)
        Me.TabPage43.Name = "TabPage43"
        Me.TabPage43.Size = New System.Drawing.Size(285, 349)
        Me.TabPage43.TabIndex = 1
        Me.TabPage43.Text = "KEMFC"
        Me.TabPage43.UseVisualStyleBackColor = True
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.BackColor = System.Drawing.Color.Transparent
        Me.Label305.Location = New System.Drawing.Point(187, 123)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(38, 13)
        Me.Label305.TabIndex = 73
        Me.Label305.Text = "29""  H"
        '
        'ex_Metal_FSC7
        '
        Me.ex_Metal_FSC7.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FSC7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FSC7.Location = New System.Drawing.Point(149, 31)
        Me.ex_Metal_FSC7.Name = "ex_Metal_FSC7"
        Me.ex_Metal_FSC7.Size = New System.Drawing.Size(115, 87)
        Me.ex_Metal_FSC7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Metal_FSC7.TabIndex = 72
        Me.ex_Metal_FSC7.TabStop = False
        Me.ex_Metal_FSC7.Tag = "7"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.BackColor = System.Drawing.Color.Transparent
        Me.Label306.Location = New System.Drawing.Point(187, 311)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(38, 13)
        Me.Label306.TabIndex = 71
        Me.Label306.Text = "41""  H"
        '
        'ex_Metal_FSC4
        '
        Me.ex_Metal_FSC4.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FSC4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FSC4.Location = New System.Drawing.Point(18, 31)
        Me.ex_Metal_FSC4.Name = "ex_Metal_FSC4"
        Me.ex_Metal_FSC4.Size = New System.Drawing.Size(115, 60)
        Me.ex_Metal_FSC4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FSC4.TabIndex = 66
        Me.ex_Metal_FSC4.TabStop = False
        Me.ex_Metal_FSC4.Tag = "4"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.BackColor = System.Drawing.Color.Transparent
        Me.Label307.Location = New System.Drawing.Point(56, 311)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(38, 13)
        Me.Label307.TabIndex = 70
        Me.Label307.Text = "35""  H"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.BackColor = System.Drawing.Color.Transparent
        Me.Label308.Location = New System.Drawing.Point(14, 7)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(254, 13)
        Me.Label308.TabIndex = 65
        Me.Label308.Text = "Metal Elements - Floor-Flush Corridor Width (KEMFC)"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.BackColor = System.Drawing.Color.Transparent
        Me.Label309.Location = New System.Drawing.Point(56, 96)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(38, 13)
        Me.Label309.TabIndex = 69
        Me.Label309.Text = "20""  H"
        '
        'ex_Metal_FSC9
        '
        Me.ex_Metal_FSC9.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FSC9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FSC9.Location = New System.Drawing.Point(18, 201)
        Me.ex_Metal_FSC9.Name = "ex_Metal_FSC9"
        Me.ex_Metal_FSC9.Size = New System.Drawing.Size(115, 105)
        Me.ex_Metal_FSC9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FSC9.TabIndex = 67
        Me.ex_Metal_FSC9.TabStop = False
        Me.ex_Metal_FSC9.Tag = "9"
        '
        'ex_Metal_FSC11
        '
        Me.ex_Metal_FSC11.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_FSC11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_FSC11.Location = New System.Drawing.Point(149, 183)
        Me.ex_Metal_FSC11.Name = "ex_Metal_FSC11"
        Me.ex_Metal_FSC11.Size = New System.Drawing.Size(115, 123)
        Me.ex_Metal_FSC11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_FSC11.TabIndex = 68
        Me.ex_Metal_FSC11.TabStop = False
        Me.ex_Metal_FSC11.Tag = "11"
        '
        'Tab_Page16
        '
        Me.Tab_Page16.Controls.Add(Me.TabPage40)
        Me.Tab_Page16.Controls.Add(Me.TabPage41)
        Me.Tab_Page16.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page16.Name = "Tab_Page16"
        Me.Tab_Page16.Padding = New System.Drawing.Point(56, 3)
        Me.Tab_Page16.SelectedIndex = 0
        Me.Tab_Page16.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page16.TabIndex = 86
        Me.Tab_Page16.TabStop = False
        Me.Tab_Page16.Tag = "16"
        '
        'TabPage40
        '
        Me.TabPage40.AutoScroll = True
        Me.TabPage40.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage40.BackColor = System.Drawing.Color.White
        Me.TabPage40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage40.Controls.Add(Me.Label280)
        Me.TabPage40.Controls.Add(Me.ex_Metal5)
        Me.TabPage40.Controls.Add(Me.Label281)
        Me.TabPage40.Controls.Add(Me.ex_Metal2)
        Me.TabPage40.Controls.Add(Me.Label282)
        Me.TabPage40.Controls.Add(Me.ex_Metal1)
        Me.TabPage40.Controls.Add(Me.Label283)
        Me.TabPage40.Controls.Add(Me.Label284)
        Me.TabPage40.Controls.Add(Me.ex_Metal12)
        Me.TabPage40.Controls.Add(Me.Label285)
        Me.TabPage40.Controls.Add(Me.ex_Metal10)
        Me.TabPage40.Controls.Add(Me.Label286)
        Me.TabPage40.Controls.Add(Me.ex_Metal8)
        Me.TabPage40.Controls.Add(Me.Label287)
        Me.TabPage40.Controls.Add(Me.ex_Metal6)
        Me.TabPage40.Controls.Add(Me.Label288)
        Me.TabPage40.Controls.Add(Me.ex_Metal3)
        Me.TabPage40.Controls.Add(Me.Label289)
        Me.TabPage40.Controls.Add(Me.ex_Metal0)
        Me.TabPage40.Location = New System.Drawing.Point(4, 22)
        Me.TabPage40.Name = "TabPage40"
        Me.TabPage40.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage40.Size = New System.Drawing.Size(285, 349)
        Me.TabPage40.TabIndex = 0
        Me.TabPage40.Text = "KEM"
        Me.TabPage40.ToolTipText = "Acoustic Element"
        Me.TabPage40.UseVisualStyleBackColor = True
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.BackColor = System.Drawing.Color.Transparent
        Me.Label280.Location = New System.Drawing.Point(187, 95)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(38, 13)
        Me.Label280.TabIndex = 69
        Me.Label280.Text = "21""  H"
        '
        'ex_Metal5
        '
        Me.ex_Metal5.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal5.Location = New System.Drawing.Point(149, 31)
        Me.ex_Metal5.Name = "ex_Metal5"
        Me.ex_Metal5.Size = New System.Drawing.Size(115, 63)
        Me.ex_Metal5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Metal5.TabIndex = 68
        Me.ex_Metal5.TabStop = False
        Me.ex_Metal5.Tag = "5"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.BackColor = System.Drawing.Color.Transparent
        Me.Label281.Location = New System.Drawing.Point(56, 214)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(38, 13)
        Me.Label281.TabIndex = 67
        Me.Label281.Text = "12""  H"
        '
        'ex_Metal2
        '
        Me.ex_Metal2.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal2.Location = New System.Drawing.Point(18, 174)
        Me.ex_Metal2.Name = "ex_Metal2"
        Me.ex_Metal2.Size = New System.Drawing.Size(115, 36)
        Me.ex_Metal2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Metal2.TabIndex = 66
        Me.ex_Metal2.TabStop = False
        Me.ex_Metal2.Tag = "2"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.BackColor = System.Drawing.Color.Transparent
        Me.Label282.Location = New System.Drawing.Point(58, 129)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(35, 13)
        Me.Label282.TabIndex = 65
        Me.Label282.Text = "9""  H "
        '
        'ex_Metal1
        '
        Me.ex_Metal1.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal1.Location = New System.Drawing.Point(18, 98)
        Me.ex_Metal1.Name = "ex_Metal1"
        Me.ex_Metal1.Size = New System.Drawing.Size(115, 27)
        Me.ex_Metal1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Metal1.TabIndex = 64
        Me.ex_Metal1.TabStop = False
        Me.ex_Metal1.Tag = "1"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.BackColor = System.Drawing.Color.Transparent
        Me.Label283.Location = New System.Drawing.Point(86, 7)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(111, 13)
        Me.Label283.TabIndex = 63
        Me.Label283.Text = "Metal Elements (KEM)"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.BackColor = System.Drawing.Color.Transparent
        Me.Label284.Location = New System.Drawing.Point(318, 142)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(38, 13)
        Me.Label284.TabIndex = 62
        Me.Label284.Text = "36""  H"
        '
        'ex_Metal12
        '
        Me.ex_Metal12.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal12.Location = New System.Drawing.Point(280, 171)
        Me.ex_Metal12.Name = "ex_Metal12"
        Me.ex_Metal12.Size = New System.Drawing.Size(115, 135)
        Me.ex_Metal12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal12.TabIndex = 61
        Me.ex_Metal12.TabStop = False
        Me.ex_Metal12.Tag = "12"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.BackColor = System.Drawing.Color.Transparent
        Me.Label285.Location = New System.Drawing.Point(318, 311)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(38, 13)
        Me.Label285.TabIndex = 60
        Me.Label285.Text = "45""  H"
        '
        'ex_Metal10
        '
        Me.ex_Metal10.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal10.Location = New System.Drawing.Point(280, 31)
        Me.ex_Metal10.Name = "ex_Metal10"
        Me.ex_Metal10.Size = New System.Drawing.Size(115, 108)
        Me.ex_Metal10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal10.TabIndex = 59
        Me.ex_Metal10.TabStop = False
        Me.ex_Metal10.Tag = "10"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.BackColor = System.Drawing.Color.Transparent
        Me.Label286.Location = New System.Drawing.Point(187, 311)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(38, 13)
        Me.Label286.TabIndex = 58
        Me.Label286.Text = "30""  H"
        '
        'ex_Metal8
        '
        Me.ex_Metal8.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal8.Location = New System.Drawing.Point(149, 216)
        Me.ex_Metal8.Name = "ex_Metal8"
        Me.ex_Metal8.Size = New System.Drawing.Size(115, 90)
        Me.ex_Metal8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal8.TabIndex = 57
        Me.ex_Metal8.TabStop = False
        Me.ex_Metal8.Tag = "8"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.BackColor = System.Drawing.Color.Transparent
        Me.Label287.Location = New System.Drawing.Point(187, 192)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(38, 13)
        Me.Label287.TabIndex = 56
        Me.Label287.Text = "24""  H"
        '
        'ex_Metal6
        '
        Me.ex_Metal6.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal6.Location = New System.Drawing.Point(149, 119)
        Me.ex_Metal6.Name = "ex_Metal6"
        Me.ex_Metal6.Size = New System.Drawing.Size(115, 72)
        Me.ex_Metal6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal6.TabIndex = 55
        Me.ex_Metal6.TabStop = False
        Me.ex_Metal6.Tag = "6"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.BackColor = System.Drawing.Color.Transparent
        Me.Label288.Location = New System.Drawing.Point(56, 311)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(38, 13)
        Me.Label288.TabIndex = 54
        Me.Label288.Text = "15""  H"
        '
        'ex_Metal3
        '
        Me.ex_Metal3.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal3.Location = New System.Drawing.Point(18, 261)
        Me.ex_Metal3.Name = "ex_Metal3"
        Me.ex_Metal3.Size = New System.Drawing.Size(115, 45)
        Me.ex_Metal3.TabIndex = 53
        Me.ex_Metal3.TabStop = False
        Me.ex_Metal3.Tag = "3"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.BackColor = System.Drawing.Color.Transparent
        Me.Label289.Location = New System.Drawing.Point(58, 52)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(35, 13)
        Me.Label289.TabIndex = 52
        Me.Label289.Text = "6""  H "
        '
        'ex_Metal0
        '
        Me.ex_Metal0.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal0.Location = New System.Drawing.Point(18, 31)
        Me.ex_Metal0.Name = "ex_Metal0"
        Me.ex_Metal0.Size = New System.Drawing.Size(115, 18)
        Me.ex_Metal0.TabIndex = 51
        Me.ex_Metal0.TabStop = False
        Me.ex_Metal0.Tag = "0"
        '
        'TabPage41
        '
        Me.TabPage41.AutoScroll = True
        Me.TabPage41.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage41.Controls.Add(Me.Label290)
        Me.TabPage41.Controls.Add(Me.ex_Metal_CW2)
        Me.TabPage41.Controls.Add(Me.Label291)
        Me.TabPage41.Controls.Add(Me.ex_Metal_CW1)
        Me.TabPage41.Controls.Add(Me.Label292)
        Me.TabPage41.Controls.Add(Me.ex_Metal_CW5)
        Me.TabPage41.Controls.Add(Me.Label293)
        Me.TabPage41.Controls.Add(Me.Label294)
        Me.TabPage41.Controls.Add(Me.ex_Metal_CW12)
        Me.TabPage41.Controls.Add(Me.Label295)
        Me.TabPage41.Controls.Add(Me.ex_Metal_CW10)
        Me.TabPage41.Controls.Add(Me.Label296)
        Me.TabPage41.Controls.Add(Me.ex_Metal_CW8)
        Me.TabPage41.Controls.Add(Me.Label297)
        Me.TabPage41.Controls.Add(Me.ex_Metal_CW6)
        Me.TabPage41.Controls.Add(Me.Label298)
        Me.TabPage41.Controls.Add(Me.ex_Metal_CW3)
        Me.TabPage41.Controls.Add(Me.Label299)
        Me.TabPage41.Controls.Add(Me.ex_Metal_CW0)
        Me.TabPage41.Location = New System.Drawing.Point(4, 22)
        Me.TabPage41.Name = "TabPage41"
        Me.TabPage41.Size = New System.Drawing.Size(285, 349)
        Me.TabPage41.TabIndex = 2
        Me.TabPage41.Text = "KEMC"
        Me.TabPage41.ToolTipText = "Acoustic Element - Corridor Width"
        Me.TabPage41.UseVisualStyleBackColor = True
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.BackColor = System.Drawing.Color.Transparent
        Me.Label290.Location = New System.Drawing.Point(56, 214)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(38, 13)
        Me.Label290.TabIndex = 75
        Me.Label290.Text = "12""  H"
        '
        'ex_Metal_CW2
        '
        Me.ex_Metal_CW2.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_CW2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_CW2.Location = New System.Drawing.Point(18, 174)
        Me.ex_Metal_CW2.Name = "ex_Metal_CW2"
        Me.ex_Metal_CW2.Size = New System.Drawing.Size(115, 36)
        Me.ex_Metal_CW2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Metal_CW2.TabIndex = 74
        Me.ex_Metal_CW2.TabStop = False
        Me.ex_Metal_CW2.Tag = "2"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.BackColor = System.Drawing.Color.Transparent
        Me.Label291.Location = New System.Drawing.Point(58, 129)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(35, 13)
        Me.Label291.TabIndex = 73
        Me.Label291.Text = "9""  H "
        '
        'ex_Metal_CW1
        '
        Me.ex_Metal_CW1.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_CW1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_CW1.Location = New System.Drawing.Point(18, 98)
        Me.ex_Metal_CW1.Name = "ex_Metal_CW1"
        Me.ex_Metal_CW1.Size = New System.Drawing.Size(115, 27)
        Me.ex_Metal_CW1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Metal_CW1.TabIndex = 72
        Me.ex_Metal_CW1.TabStop = False
        Me.ex_Metal_CW1.Tag = "1"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.BackColor = System.Drawing.Color.Transparent
        Me.Label292.Location = New System.Drawing.Point(187, 95)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(38, 13)
        Me.Label292.TabIndex = 71
        Me.Label292.Text = "21""  H"
        '
        'ex_Metal_CW5
        '
        Me.ex_Metal_CW5.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_CW5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_CW5.Location = New System.Drawing.Point(149, 31)
        Me.ex_Metal_CW5.Name = "ex_Metal_CW5"
        Me.ex_Metal_CW5.Size = New System.Drawing.Size(115, 63)
        Me.ex_Metal_CW5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Metal_CW5.TabIndex = 70
        Me.ex_Metal_CW5.TabStop = False
        Me.ex_Metal_CW5.Tag = "5"
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.BackColor = System.Drawing.Color.Transparent
        Me.Label293.Location = New System.Drawing.Point(44, 7)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(194, 13)
        Me.Label293.TabIndex = 64
        Me.Label293.Text = "Metal Elements - Corridor Width (KEMC)"
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.BackColor = System.Drawing.Color.Transparent
        Me.Label294.Location = New System.Drawing.Point(318, 311)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(38, 13)
        Me.Label294.TabIndex = 63
        Me.Label294.Text = "45""  H"
        '
        'ex_Metal_CW12
        '
        Me.ex_Metal_CW12.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_CW12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_CW12.Location = New System.Drawing.Point(280, 171)
        Me.ex_Metal_CW12.Name = "ex_Metal_CW12"
        Me.ex_Metal_CW12.Size = New System.Drawing.Size(115, 135)
        Me.ex_Metal_CW12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_CW12.TabIndex = 62
        Me.ex_Metal_CW12.TabStop = False
        Me.ex_Metal_CW12.Tag = "12"
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.BackColor = System.Drawing.Color.Transparent
        Me.Label295.Location = New System.Drawing.Point(318, 142)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(38, 13)
        Me.Label295.TabIndex = 61
        Me.Label295.Text = "36""  H"
        '
        'ex_Metal_CW10
        '
        Me.ex_Metal_CW10.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_CW10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_CW10.Location = New System.Drawing.Point(280, 31)
        Me.ex_Metal_CW10.Name = "ex_Metal_CW10"
        Me.ex_Metal_CW10.Size = New System.Drawing.Size(115, 108)
        Me.ex_Metal_CW10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_CW10.TabIndex = 60
        Me.ex_Metal_CW10.TabStop = False
        Me.ex_Metal_CW10.Tag = "10"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.BackColor = System.Drawing.Color.Transparent
        Me.Label296.Location = New System.Drawing.Point(187, 311)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(38, 13)
        Me.Label296.TabIndex = 59
        Me.Label296.Text = "30""  H"
        '
        'ex_Metal_CW8
        '
        Me.ex_Metal_CW8.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_CW8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_CW8.Location = New System.Drawing.Point(149, 216)
        Me.ex_Metal_CW8.Name = "ex_Metal_CW8"
        Me.ex_Metal_CW8.Size = New System.Drawing.Size(115, 90)
        Me.ex_Metal_CW8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_CW8.TabIndex = 58
        Me.ex_Metal_CW8.TabStop = False
        Me.ex_Metal_CW8.Tag = "8"
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.BackColor = System.Drawing.Color.Transparent
        Me.Label297.Location = New System.Drawing.Point(187, 192)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(38, 13)
        Me.Label297.TabIndex = 57
        Me.Label297.Text = "24""  H"
        '
        'ex_Metal_CW6
        '
        Me.ex_Metal_CW6.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_CW6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_CW6.Location = New System.Drawing.Point(149, 119)
        Me.ex_Metal_CW6.Name = "ex_Metal_CW6"
        Me.ex_Metal_CW6.Size = New System.Drawing.Size(115, 72)
        Me.ex_Metal_CW6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ex_Metal_CW6.TabIndex = 56
        Me.ex_Metal_CW6.TabStop = False
        Me.ex_Metal_CW6.Tag = "6"
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.BackColor = System.Drawing.Color.Transparent
        Me.Label298.Location = New System.Drawing.Point(56, 311)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(38, 13)
        Me.Label298.TabIndex = 55
        Me.Label298.Text = "15""  H"
        '
        'ex_Metal_CW3
        '
        Me.ex_Metal_CW3.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_CW3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_CW3.Location = New System.Drawing.Point(18, 261)
        Me.ex_Metal_CW3.Name = "ex_Metal_CW3"
        Me.ex_Metal_CW3.Size = New System.Drawing.Size(115, 45)
        Me.ex_Metal_CW3.TabIndex = 54
        Me.ex_Metal_CW3.TabStop = False
        Me.ex_Metal_CW3.Tag = "3"
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.BackColor = System.Drawing.Color.Transparent
        Me.Label299.Location = New System.Drawing.Point(58, 52)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(32, 13)
        Me.Label299.TabIndex = 53
        Me.Label299.Text = "6""  H"
        '
        'ex_Metal_CW0
        '
        Me.ex_Metal_CW0.BackColor = System.Drawing.Color.Silver
        Me.ex_Metal_CW0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ex_Metal_CW0.Location = New System.Drawing.Point(18, 31)
        Me.ex_Metal_CW0.Name = "ex_Metal_CW0"
        Me.ex_Metal_CW0.Size = New System.Drawing.Size(115, 18)
        Me.ex_Metal_CW0.TabIndex = 52
        Me.ex_Metal_CW0.TabStop = False
        Me.ex_Metal_CW0.Tag = "0"
        '
        'Tab_Page14
        '
        Me.Tab_Page14.Controls.Add(Me.TabPage32)
        Me.Tab_Page14.Controls.Add(Me.TabPage33)
        Me.Tab_Page14.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page14.Name = "Tab_Page14"
        Me.Tab_Page14.Padding = New System.Drawing.Point(54, 3)
        Me.Tab_Page14.SelectedIndex = 0
        Me.Tab_Page14.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page14.TabIndex = 83
        Me.Tab_Page14.TabStop = False
        Me.Tab_Page14.Tag = "0"
        '
        'TabPage32
        '
        Me.TabPage32.AutoScroll = True
        Me.TabPage32.BackColor = System.Drawing.Color.White
        Me.TabPage32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage32.Controls.Add(Me.Label224)
        Me.TabPage32.Controls.Add(Me.Ex_Fabric_FloorFlush29)
        Me.TabPage32.Controls.Add(Me.Label149)
        Me.TabPage32.Controls.Add(Me.Ex_Fabric_FloorFlush20)
        Me.TabPage32.Controls.Add(Me.Label150)
        Me.TabPage32.Controls.Add(Me.Label152)
        Me.TabPage32.Controls.Add(Me.Label151)
        Me.TabPage32.Controls.Add(Me.Ex_Fabric_FloorFlush35)
        Me.TabPage32.Controls.Add(Me.Ex_Fabric_FloorFlush41)
        Me.TabPage32.Location = New System.Drawing.Point(4, 22)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(285, 349)
        Me.TabPage32.TabIndex = 0
        Me.TabPage32.Text = "KENFS"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.BackColor = System.Drawing.Color.Transparent
        Me.Label224.Location = New System.Drawing.Point(187, 123)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(38, 13)
        Me.Label224.TabIndex = 68
        Me.Label224.Text = "29""  H"
        '
        'Ex_Fabric_FloorFlush29
        '
        Me.Ex_Fabric_FloorFlush29.Image = CType(resources.GetObject("Ex_Fabric_FloorFlush29.Image"), System.Drawing.Image)
        Me.Ex_Fabric_FloorFlush29.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Fabric_FloorFlush29.Name = "Ex_Fabric_FloorFlush29"
        Me.Ex_Fabric_FloorFlush29.Size = New System.Drawing.Size(115, 87)
        Me.Ex_Fabric_FloorFlush29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Fabric_FloorFlush29.TabIndex = 67
        Me.Ex_Fabric_FloorFlush29.TabStop = False
        Me.Ex_Fabric_FloorFlush29.Tag = "7"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Location = New System.Drawing.Point(187, 311)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(38, 13)
        Me.Label149.TabIndex = 64
        Me.Label149.Text = "41""  H"
        '
        'Ex_Fabric_FloorFlush20
        '
        Me.Ex_Fabric_FloorFlush20.Image = CType(resources.GetObject("Ex_Fabric_FloorFlush20.Image"), System.Drawing.Image)
        Me.Ex_Fabric_FloorFlush20.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Fabric_FloorFlush20.Name = "Ex_Fabric_FloorFlush20"
        Me.Ex_Fabric_FloorFlush20.Size = New System.Drawing.Size(115, 60)
        Me.Ex_Fabric_FloorFlush20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric_FloorFlush20.TabIndex = 59
        Me.Ex_Fabric_FloorFlush20.TabStop = False
        Me.Ex_Fabric_FloorFlush20.Tag = "4"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Location = New System.Drawing.Point(56, 311)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(38, 13)
        Me.Label150.TabIndex = 63
        Me.Label150.Text = "35""  H"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Location = New System.Drawing.Point(48, 7)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(186, 13)
        Me.Label152.TabIndex = 58
        Me.Label152.Text = "Fabric Elements - Floor-Flush (KENFS)"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Location = New System.Drawing.Point(56, 96)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(38, 13)
        Me.Label151.TabIndex = 62
        Me.Label151.Text = "20""  H"
        '
        'Ex_Fabric_FloorFlush35
        '
        Me.Ex_Fabric_FloorFlush35.Image = CType(resources.GetObject("Ex_Fabric_FloorFlush35.Image"), System.Drawing.Image)
        Me.Ex_Fabric_FloorFlush35.Location = New System.Drawing.Point(18, 201)
        Me.Ex_Fabric_FloorFlush35.Name = "Ex_Fabric_FloorFlush35"
        Me.Ex_Fabric_FloorFlush35.Size = New System.Drawing.Size(115, 105)
        Me.Ex_Fabric_FloorFlush35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric_FloorFlush35.TabIndex = 60
        Me.Ex_Fabric_FloorFlush35.TabStop = False
        Me.Ex_Fabric_FloorFlush35.Tag = "9"
        '
        'Ex_Fabric_FloorFlush41
        '
        Me.Ex_Fabric_FloorFlush41.Image = CType(resources.GetObject("Ex_Fabric_FloorFlush41.Image"), System.Drawing.Image)
        Me.Ex_Fabric_FloorFlush41.Location = New System.Drawing.Point(149, 183)
        Me.Ex_Fabric_FloorFlush41.Name = "Ex_Fabric_FloorFlush41"
        Me.Ex_Fabric_FloorFlush41.Size = New System.Drawing.Size(115, 123)
        Me.Ex_Fabric_FloorFlush41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric_FloorFlush41.TabIndex = 61
        Me.Ex_Fabric_FloorFlush41.TabStop = False
        Me.Ex_Fabric_FloorFlush41.Tag = "11"
        '
        'TabPage33
        '
        Me.TabPage33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage33.Controls.Add(Me.Label225)
        Me.TabPage33.Controls.Add(Me.Ex_Fabric_FloorFlushCW29)
        Me.TabPage33.Controls.Add(Me.Label214)
        Me.TabPage33.Controls.Add(Me.Ex_Fabric_FloorFlushCW20)
        Me.TabPage33.Controls.Add(Me.Label215)
        Me.TabPage33.Controls.Add(Me.Label217)
        Me.TabPage33.Controls.Add(Me.Label216)
        Me.TabPage33.Controls.Add(Me.Ex_Fabric_FloorFlushCW35)
        Me.TabPage33.Controls.Add(Me.Ex_Fabric_FloorFlushCW41)
        Me.TabPage33.Location = New System.Drawing.Point(4, 22)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Size = New System.Drawing.Size(285, 349)
        Me.TabPage33.TabIndex = 1
        Me.TabPage33.Text = "KENFC"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.BackColor = System.Drawing.Color.Transparent
        Me.Label225.Location = New System.Drawing.Point(187, 123)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(38, 13)
        Me.Label225.TabIndex = 73
        Me.Label225.Text = "29""  H"
        '
        'Ex_Fabric_FloorFlushCW29
        '
        Me.Ex_Fabric_FloorFlushCW29.Image = CType(resources.GetObject("Ex_Fabric_FloorFlushCW29.Image"), System.Drawing.Image)
        Me.Ex_Fabric_FloorFlushCW29.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Fabric_FloorFlushCW29.Name = "Ex_Fabric_FloorFlushCW29"
        Me.Ex_Fabric_FloorFlushCW29.Size = New System.Drawing.Size(115, 87)
        Me.Ex_Fabric_FloorFlushCW29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Fabric_FloorFlushCW29.TabIndex = 72
        Me.Ex_Fabric_FloorFlushCW29.TabStop = False
        Me.Ex_Fabric_FloorFlushCW29.Tag = "7"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.BackColor = System.Drawing.Color.Transparent
        Me.Label214.Location = New System.Drawing.Point(187, 311)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(38, 13)
        Me.Label214.TabIndex = 71
        Me.Label214.Text = "41""  H"
        '
        'Ex_Fabric_FloorFlushCW20
        '
        Me.Ex_Fabric_FloorFlushCW20.Image = CType(resources.GetObject("Ex_Fabric_FloorFlushCW20.Image"), System.Drawing.Image)
        Me.Ex_Fabric_FloorFlushCW20.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Fabric_FloorFlushCW20.Name = "Ex_Fabric_FloorFlushCW20"
    End Sub

End Class
