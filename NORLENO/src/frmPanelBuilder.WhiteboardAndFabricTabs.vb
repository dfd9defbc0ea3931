Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Ex_Fabric_FloorFlushCW20
        '
        Me.Ex_Fabric_FloorFlushCW20.Size = New System.Drawing.Size(115, 60)
        Me.Ex_Fabric_FloorFlushCW20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric_FloorFlushCW20.TabIndex = 66
        Me.Ex_Fabric_FloorFlushCW20.TabStop = False
        Me.Ex_Fabric_FloorFlushCW20.Tag = "4"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.BackColor = System.Drawing.Color.Transparent
        Me.Label215.Location = New System.Drawing.Point(56, 311)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(38, 13)
        Me.Label215.TabIndex = 70
        Me.Label215.Text = "35""  H"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.BackColor = System.Drawing.Color.Transparent
        Me.Label217.Location = New System.Drawing.Point(13, 7)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(256, 13)
        Me.Label217.TabIndex = 65
        Me.Label217.Text = "Fabric Elements - Floor-Flush Corridor Width (KENFC)"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.BackColor = System.Drawing.Color.Transparent
        Me.Label216.Location = New System.Drawing.Point(56, 96)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(38, 13)
        Me.Label216.TabIndex = 69
        Me.Label216.Text = "20""  H"
        '
        'Ex_Fabric_FloorFlushCW35
        '
        Me.Ex_Fabric_FloorFlushCW35.Image = CType(resources.GetObject("Ex_Fabric_FloorFlushCW35.Image"), System.Drawing.Image)
        Me.Ex_Fabric_FloorFlushCW35.Location = New System.Drawing.Point(18, 201)
        Me.Ex_Fabric_FloorFlushCW35.Name = "Ex_Fabric_FloorFlushCW35"
        Me.Ex_Fabric_FloorFlushCW35.Size = New System.Drawing.Size(115, 105)
        Me.Ex_Fabric_FloorFlushCW35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric_FloorFlushCW35.TabIndex = 67
        Me.Ex_Fabric_FloorFlushCW35.TabStop = False
        Me.Ex_Fabric_FloorFlushCW35.Tag = "9"
        '
        'Ex_Fabric_FloorFlushCW41
        '
        Me.Ex_Fabric_FloorFlushCW41.Image = CType(resources.GetObject("Ex_Fabric_FloorFlushCW41.Image"), System.Drawing.Image)
        Me.Ex_Fabric_FloorFlushCW41.Location = New System.Drawing.Point(149, 183)
        Me.Ex_Fabric_FloorFlushCW41.Name = "Ex_Fabric_FloorFlushCW41"
        Me.Ex_Fabric_FloorFlushCW41.Size = New System.Drawing.Size(115, 123)
        Me.Ex_Fabric_FloorFlushCW41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric_FloorFlushCW41.TabIndex = 68
        Me.Ex_Fabric_FloorFlushCW41.TabStop = False
        Me.Ex_Fabric_FloorFlushCW41.Tag = "11"
        '
        'Tab_Page13
        '
        Me.Tab_Page13.Controls.Add(Me.TabPage30)
        Me.Tab_Page13.Controls.Add(Me.TabPage31)
        Me.Tab_Page13.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page13.Name = "Tab_Page13"
        Me.Tab_Page13.Padding = New System.Drawing.Point(55, 3)
        Me.Tab_Page13.SelectedIndex = 0
        Me.Tab_Page13.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page13.TabIndex = 82
        Me.Tab_Page13.TabStop = False
        Me.Tab_Page13.Tag = "0"
        '
        'TabPage30
        '
        Me.TabPage30.AutoScroll = True
        Me.TabPage30.BackColor = System.Drawing.Color.White
        Me.TabPage30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage30.Controls.Add(Me.Label198)
        Me.TabPage30.Controls.Add(Me.Ex_Acoustic_FloorFlush29)
        Me.TabPage30.Controls.Add(Me.Label45)
        Me.TabPage30.Controls.Add(Me.Ex_Acoustic_FloorFlush41)
        Me.TabPage30.Controls.Add(Me.Label127)
        Me.TabPage30.Controls.Add(Me.Label44)
        Me.TabPage30.Controls.Add(Me.Label128)
        Me.TabPage30.Controls.Add(Me.Ex_Acoustic_FloorFlush20)
        Me.TabPage30.Controls.Add(Me.Ex_Acoustic_FloorFlush35)
        Me.TabPage30.Location = New System.Drawing.Point(4, 22)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage30.Size = New System.Drawing.Size(285, 349)
        Me.TabPage30.TabIndex = 0
        Me.TabPage30.Text = "KESFS"
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Location = New System.Drawing.Point(187, 123)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(38, 13)
        Me.Label198.TabIndex = 61
        Me.Label198.Text = "29""  H"
        '
        'Ex_Acoustic_FloorFlush29
        '
        Me.Ex_Acoustic_FloorFlush29.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlush29.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlush29.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Acoustic_FloorFlush29.Name = "Ex_Acoustic_FloorFlush29"
        Me.Ex_Acoustic_FloorFlush29.Size = New System.Drawing.Size(115, 87)
        Me.Ex_Acoustic_FloorFlush29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Acoustic_FloorFlush29.TabIndex = 60
        Me.Ex_Acoustic_FloorFlush29.TabStop = False
        Me.Ex_Acoustic_FloorFlush29.Tag = "7"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Location = New System.Drawing.Point(187, 311)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(38, 13)
        Me.Label45.TabIndex = 57
        Me.Label45.Text = "41""  H"
        '
        'Ex_Acoustic_FloorFlush41
        '
        Me.Ex_Acoustic_FloorFlush41.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlush41.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlush41.Location = New System.Drawing.Point(149, 183)
        Me.Ex_Acoustic_FloorFlush41.Name = "Ex_Acoustic_FloorFlush41"
        Me.Ex_Acoustic_FloorFlush41.Size = New System.Drawing.Size(115, 123)
        Me.Ex_Acoustic_FloorFlush41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_FloorFlush41.TabIndex = 54
        Me.Ex_Acoustic_FloorFlush41.TabStop = False
        Me.Ex_Acoustic_FloorFlush41.Tag = "11"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.Location = New System.Drawing.Point(56, 311)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(38, 13)
        Me.Label127.TabIndex = 56
        Me.Label127.Text = "35""  H"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Location = New System.Drawing.Point(43, 7)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(197, 13)
        Me.Label44.TabIndex = 51
        Me.Label44.Text = "Acoustic Elements - Floor-Flush (KESFS)"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Location = New System.Drawing.Point(56, 96)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(38, 13)
        Me.Label128.TabIndex = 55
        Me.Label128.Text = "20""  H"
        '
        'Ex_Acoustic_FloorFlush20
        '
        Me.Ex_Acoustic_FloorFlush20.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlush20.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlush20.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Acoustic_FloorFlush20.Name = "Ex_Acoustic_FloorFlush20"
        Me.Ex_Acoustic_FloorFlush20.Size = New System.Drawing.Size(115, 60)
        Me.Ex_Acoustic_FloorFlush20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_FloorFlush20.TabIndex = 52
        Me.Ex_Acoustic_FloorFlush20.TabStop = False
        Me.Ex_Acoustic_FloorFlush20.Tag = "4"
        '
        'Ex_Acoustic_FloorFlush35
        '
        Me.Ex_Acoustic_FloorFlush35.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlush35.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlush35.Location = New System.Drawing.Point(18, 201)
        Me.Ex_Acoustic_FloorFlush35.Name = "Ex_Acoustic_FloorFlush35"
        Me.Ex_Acoustic_FloorFlush35.Size = New System.Drawing.Size(115, 105)
        Me.Ex_Acoustic_FloorFlush35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_FloorFlush35.TabIndex = 53
        Me.Ex_Acoustic_FloorFlush35.TabStop = False
        Me.Ex_Acoustic_FloorFlush35.Tag = "9"
        '
        'TabPage31
        '
        Me.TabPage31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage31.Controls.Add(Me.Label199)
        Me.TabPage31.Controls.Add(Me.Ex_Acoustic_FloorFlushCW29)
        Me.TabPage31.Controls.Add(Me.Label210)
        Me.TabPage31.Controls.Add(Me.Ex_Acoustic_FloorFlushCW20)
        Me.TabPage31.Controls.Add(Me.Label211)
        Me.TabPage31.Controls.Add(Me.Label213)
        Me.TabPage31.Controls.Add(Me.Label212)
        Me.TabPage31.Controls.Add(Me.Ex_Acoustic_FloorFlushCW35)
        Me.TabPage31.Controls.Add(Me.Ex_Acoustic_FloorFlushCW41)
        Me.TabPage31.Location = New System.Drawing.Point(4, 22)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Size = New System.Drawing.Size(285, 349)
        Me.TabPage31.TabIndex = 1
        Me.TabPage31.Text = "KESFC"
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Location = New System.Drawing.Point(187, 123)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(38, 13)
        Me.Label199.TabIndex = 66
        Me.Label199.Text = "29""  H"
        '
        'Ex_Acoustic_FloorFlushCW29
        '
        Me.Ex_Acoustic_FloorFlushCW29.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW29.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW29.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Acoustic_FloorFlushCW29.Name = "Ex_Acoustic_FloorFlushCW29"
        Me.Ex_Acoustic_FloorFlushCW29.Size = New System.Drawing.Size(115, 87)
        Me.Ex_Acoustic_FloorFlushCW29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Acoustic_FloorFlushCW29.TabIndex = 65
        Me.Ex_Acoustic_FloorFlushCW29.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW29.Tag = "7"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.BackColor = System.Drawing.Color.Transparent
        Me.Label210.Location = New System.Drawing.Point(187, 311)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(38, 13)
        Me.Label210.TabIndex = 64
        Me.Label210.Text = "41""  H"
        '
        'Ex_Acoustic_FloorFlushCW20
        '
        Me.Ex_Acoustic_FloorFlushCW20.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW20.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW20.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Acoustic_FloorFlushCW20.Name = "Ex_Acoustic_FloorFlushCW20"
        Me.Ex_Acoustic_FloorFlushCW20.Size = New System.Drawing.Size(115, 60)
        Me.Ex_Acoustic_FloorFlushCW20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_FloorFlushCW20.TabIndex = 59
        Me.Ex_Acoustic_FloorFlushCW20.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW20.Tag = "4"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.BackColor = System.Drawing.Color.Transparent
        Me.Label211.Location = New System.Drawing.Point(56, 311)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(38, 13)
        Me.Label211.TabIndex = 63
        Me.Label211.Text = "35""  H"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.BackColor = System.Drawing.Color.Transparent
        Me.Label213.Location = New System.Drawing.Point(8, 7)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(267, 13)
        Me.Label213.TabIndex = 58
        Me.Label213.Text = "Acoustic Elements - Floor-Flush Corridor Width (KESFC)"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.Color.Transparent
        Me.Label212.Location = New System.Drawing.Point(56, 96)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(38, 13)
        Me.Label212.TabIndex = 62
        Me.Label212.Text = "20""  H"
        '
        'Ex_Acoustic_FloorFlushCW35
        '
        Me.Ex_Acoustic_FloorFlushCW35.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW35.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW35.Location = New System.Drawing.Point(18, 201)
        Me.Ex_Acoustic_FloorFlushCW35.Name = "Ex_Acoustic_FloorFlushCW35"
        Me.Ex_Acoustic_FloorFlushCW35.Size = New System.Drawing.Size(115, 105)
        Me.Ex_Acoustic_FloorFlushCW35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_FloorFlushCW35.TabIndex = 60
        Me.Ex_Acoustic_FloorFlushCW35.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW35.Tag = "9"
        '
        'Ex_Acoustic_FloorFlushCW41
        '
        Me.Ex_Acoustic_FloorFlushCW41.Image = CType(resources.GetObject("Ex_Acoustic_FloorFlushCW41.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_FloorFlushCW41.Location = New System.Drawing.Point(149, 183)
        Me.Ex_Acoustic_FloorFlushCW41.Name = "Ex_Acoustic_FloorFlushCW41"
        Me.Ex_Acoustic_FloorFlushCW41.Size = New System.Drawing.Size(115, 123)
        Me.Ex_Acoustic_FloorFlushCW41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Acoustic_FloorFlushCW41.TabIndex = 61
        Me.Ex_Acoustic_FloorFlushCW41.TabStop = False
        Me.Ex_Acoustic_FloorFlushCW41.Tag = "11"
        '
        'Tab_Page3
        '
        Me.Tab_Page3.Controls.Add(Me.TabPage18)
        Me.Tab_Page3.Controls.Add(Me.TabPage1)
        Me.Tab_Page3.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page3.Name = "Tab_Page3"
        Me.Tab_Page3.Padding = New System.Drawing.Point(51, 3)
        Me.Tab_Page3.SelectedIndex = 0
        Me.Tab_Page3.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page3.TabIndex = 77
        Me.Tab_Page3.TabStop = False
        Me.Tab_Page3.Tag = "3"
        '
        'TabPage18
        '
        Me.TabPage18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage18.Controls.Add(Me.Label242)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard21)
        Me.TabPage18.Controls.Add(Me.Label243)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard12)
        Me.TabPage18.Controls.Add(Me.Label241)
        Me.TabPage18.Controls.Add(Me.Label180)
        Me.TabPage18.Controls.Add(Me.Label58)
        Me.TabPage18.Controls.Add(Me.Label59)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard30)
        Me.TabPage18.Controls.Add(Me.Label172)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard15)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard36)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard24)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(285, 349)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "KEWNT"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.Location = New System.Drawing.Point(56, 178)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(38, 13)
        Me.Label242.TabIndex = 94
        Me.Label242.Text = "21""  H"
        '
        'Ex_Whiteboard21
        '
        Me.Ex_Whiteboard21.Image = CType(resources.GetObject("Ex_Whiteboard21.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard21.Location = New System.Drawing.Point(18, 110)
        Me.Ex_Whiteboard21.Name = "Ex_Whiteboard21"
        Me.Ex_Whiteboard21.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Whiteboard21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Whiteboard21.TabIndex = 93
        Me.Ex_Whiteboard21.TabStop = False
        Me.Ex_Whiteboard21.Tag = "5"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.BackColor = System.Drawing.Color.Transparent
        Me.Label243.Location = New System.Drawing.Point(56, 69)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(38, 13)
        Me.Label243.TabIndex = 92
        Me.Label243.Text = "12""  H"
        '
        'Ex_Whiteboard12
        '
        Me.Ex_Whiteboard12.Image = CType(resources.GetObject("Ex_Whiteboard12.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard12.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Whiteboard12.Name = "Ex_Whiteboard12"
        Me.Ex_Whiteboard12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Whiteboard12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Whiteboard12.TabIndex = 91
        Me.Ex_Whiteboard12.TabStop = False
        Me.Ex_Whiteboard12.Tag = "2"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.BackColor = System.Drawing.Color.Transparent
        Me.Label241.Location = New System.Drawing.Point(187, 311)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(38, 13)
        Me.Label241.TabIndex = 90
        Me.Label241.Text = "36""  H"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Location = New System.Drawing.Point(61, 7)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(160, 13)
        Me.Label180.TabIndex = 79
        Me.Label180.Text = "Whiteboard With Tray (KEWNT)"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Location = New System.Drawing.Point(187, 178)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(38, 13)
        Me.Label58.TabIndex = 77
        Me.Label58.Text = "24""  H"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Location = New System.Drawing.Point(56, 311)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(38, 13)
        Me.Label59.TabIndex = 75
        Me.Label59.Text = "30""  H"
        '
        'Ex_Whiteboard30
        '
        Me.Ex_Whiteboard30.Image = CType(resources.GetObject("Ex_Whiteboard30.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_Whiteboard30.Name = "Ex_Whiteboard30"
        Me.Ex_Whiteboard30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Whiteboard30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Whiteboard30.TabIndex = 74
        Me.Ex_Whiteboard30.TabStop = False
        Me.Ex_Whiteboard30.Tag = "8"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Location = New System.Drawing.Point(187, 81)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(38, 13)
        Me.Label172.TabIndex = 73
        Me.Label172.Text = "15""  H"
        '
        'Ex_Whiteboard15
        '
        Me.Ex_Whiteboard15.Image = CType(resources.GetObject("Ex_Whiteboard15.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard15.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Whiteboard15.Name = "Ex_Whiteboard15"
        Me.Ex_Whiteboard15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Whiteboard15.TabIndex = 72
        Me.Ex_Whiteboard15.TabStop = False
        Me.Ex_Whiteboard15.Tag = "3"
        '
        'Ex_Whiteboard36
        '
        Me.Ex_Whiteboard36.Image = CType(resources.GetObject("Ex_Whiteboard36.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard36.Location = New System.Drawing.Point(149, 198)
        Me.Ex_Whiteboard36.Name = "Ex_Whiteboard36"
        Me.Ex_Whiteboard36.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Whiteboard36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Whiteboard36.TabIndex = 89
        Me.Ex_Whiteboard36.TabStop = False
        Me.Ex_Whiteboard36.Tag = "10"
        '
        'Ex_Whiteboard24
        '
        Me.Ex_Whiteboard24.Image = CType(resources.GetObject("Ex_Whiteboard24.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard24.Location = New System.Drawing.Point(149, 101)
        Me.Ex_Whiteboard24.Name = "Ex_Whiteboard24"
        Me.Ex_Whiteboard24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Whiteboard24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Whiteboard24.TabIndex = 76
        Me.Ex_Whiteboard24.TabStop = False
        Me.Ex_Whiteboard24.Tag = "6"
        '
        'TabPage1
        '
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Label240)
        Me.TabPage1.Controls.Add(Me.Label239)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO21)
        Me.TabPage1.Controls.Add(Me.Label238)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO12)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO24)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO15)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO30)
        Me.TabPage1.Controls.Add(Me.Label176)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label60)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO36)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(285, 349)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "KEWNN"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.Location = New System.Drawing.Point(187, 311)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(38, 13)
        Me.Label240.TabIndex = 88
        Me.Label240.Text = "36""  H"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.BackColor = System.Drawing.Color.Transparent
        Me.Label239.Location = New System.Drawing.Point(56, 178)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(38, 13)
        Me.Label239.TabIndex = 86
        Me.Label239.Text = "21""  H"
        '
        'Ex_WhiteboardNO21
        '
        Me.Ex_WhiteboardNO21.Image = CType(resources.GetObject("Ex_WhiteboardNO21.Image"), System.Drawing.Image)
        Me.Ex_WhiteboardNO21.Location = New System.Drawing.Point(18, 110)
        Me.Ex_WhiteboardNO21.Name = "Ex_WhiteboardNO21"
        Me.Ex_WhiteboardNO21.Size = New System.Drawing.Size(115, 63)
        Me.Ex_WhiteboardNO21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_WhiteboardNO21.TabIndex = 85
        Me.Ex_WhiteboardNO21.TabStop = False
        Me.Ex_WhiteboardNO21.Tag = "5"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.BackColor = System.Drawing.Color.Transparent
        Me.Label238.Location = New System.Drawing.Point(56, 69)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(38, 13)
        Me.Label238.TabIndex = 84
        Me.Label238.Text = "12""  H"
        '
        'Ex_WhiteboardNO12
        '
        Me.Ex_WhiteboardNO12.Image = CType(resources.GetObject("Ex_WhiteboardNO12.Image"), System.Drawing.Image)
        Me.Ex_WhiteboardNO12.Location = New System.Drawing.Point(18, 31)
        Me.Ex_WhiteboardNO12.Name = "Ex_WhiteboardNO12"
        Me.Ex_WhiteboardNO12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_WhiteboardNO12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_WhiteboardNO12.TabIndex = 83
        Me.Ex_WhiteboardNO12.TabStop = False
        Me.Ex_WhiteboardNO12.Tag = "2"
        '
        'Ex_WhiteboardNO24
        '
        Me.Ex_WhiteboardNO24.Image = CType(resources.GetObject("Ex_WhiteboardNO24.Image"), System.Drawing.Image)
        Me.Ex_WhiteboardNO24.Location = New System.Drawing.Point(149, 101)
        Me.Ex_WhiteboardNO24.Name = "Ex_WhiteboardNO24"
        Me.Ex_WhiteboardNO24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_WhiteboardNO24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_WhiteboardNO24.TabIndex = 70
        Me.Ex_WhiteboardNO24.TabStop = False
        Me.Ex_WhiteboardNO24.Tag = "6"
        '
        'Ex_WhiteboardNO15
        '
        Me.Ex_WhiteboardNO15.Image = CType(resources.GetObject("Ex_WhiteboardNO15.Image"), System.Drawing.Image)
        Me.Ex_WhiteboardNO15.Location = New System.Drawing.Point(149, 31)
        Me.Ex_WhiteboardNO15.Name = "Ex_WhiteboardNO15"
        Me.Ex_WhiteboardNO15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_WhiteboardNO15.TabIndex = 29
        Me.Ex_WhiteboardNO15.TabStop = False
        Me.Ex_WhiteboardNO15.Tag = "3"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(187, 81)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(38, 13)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "15""  H"
        '
        'Ex_WhiteboardNO30
        '
        Me.Ex_WhiteboardNO30.Image = CType(resources.GetObject("Ex_WhiteboardNO30.Image"), System.Drawing.Image)
        Me.Ex_WhiteboardNO30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_WhiteboardNO30.Name = "Ex_WhiteboardNO30"
        Me.Ex_WhiteboardNO30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_WhiteboardNO30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_WhiteboardNO30.TabIndex = 31
        Me.Ex_WhiteboardNO30.TabStop = False
        Me.Ex_WhiteboardNO30.Tag = "8"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Location = New System.Drawing.Point(65, 7)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(153, 13)
        Me.Label176.TabIndex = 78
        Me.Label176.Text = "Whiteboard No Tray (KEWNN)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(56, 311)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "30""  H"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Location = New System.Drawing.Point(187, 178)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(38, 13)
        Me.Label60.TabIndex = 71
        Me.Label60.Text = "24""  H"
        '
        'Ex_WhiteboardNO36
        '
        Me.Ex_WhiteboardNO36.Image = CType(resources.GetObject("Ex_WhiteboardNO36.Image"), System.Drawing.Image)
        Me.Ex_WhiteboardNO36.Location = New System.Drawing.Point(149, 198)
        Me.Ex_WhiteboardNO36.Name = "Ex_WhiteboardNO36"
        Me.Ex_WhiteboardNO36.Size = New System.Drawing.Size(115, 108)
        Me.Ex_WhiteboardNO36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_WhiteboardNO36.TabIndex = 87
        Me.Ex_WhiteboardNO36.TabStop = False
        Me.Ex_WhiteboardNO36.Tag = "10"
        '
        'Tab_Page10
        '
        Me.Tab_Page10.Controls.Add(Me.TabPage11)
        Me.Tab_Page10.Controls.Add(Me.TabPage2)
        Me.Tab_Page10.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page10.Name = "Tab_Page10"
        Me.Tab_Page10.Padding = New System.Drawing.Point(57, 3)
        Me.Tab_Page10.SelectedIndex = 0
        Me.Tab_Page10.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page10.TabIndex = 75
        Me.Tab_Page10.TabStop = False
        Me.Tab_Page10.Tag = "10"
        '
        'TabPage11
        '
        Me.TabPage11.AutoScroll = True
        Me.TabPage11.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage11.Controls.Add(Me.Label201)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric2)
        Me.TabPage11.Controls.Add(Me.Label202)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric1)
        Me.TabPage11.Controls.Add(Me.Label200)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric5)
        Me.TabPage11.Controls.Add(Me.Label28)
        Me.TabPage11.Controls.Add(Me.Label29)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric12)
        Me.TabPage11.Controls.Add(Me.Label129)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric10)
        Me.TabPage11.Controls.Add(Me.Label130)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric8)
        Me.TabPage11.Controls.Add(Me.Label131)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric6)
        Me.TabPage11.Controls.Add(Me.Label135)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric3)
        Me.TabPage11.Controls.Add(Me.Label143)
        Me.TabPage11.Controls.Add(Me.Ex_Fabric0)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(285, 349)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "KEN"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Location = New System.Drawing.Point(56, 214)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(38, 13)
        Me.Label201.TabIndex = 82
        Me.Label201.Text = "12""  H"
        '
        'Ex_Fabric2
        '
        Me.Ex_Fabric2.Image = CType(resources.GetObject("Ex_Fabric2.Image"), System.Drawing.Image)
        Me.Ex_Fabric2.Location = New System.Drawing.Point(18, 174)
        Me.Ex_Fabric2.Name = "Ex_Fabric2"
        Me.Ex_Fabric2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Fabric2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Fabric2.TabIndex = 81
        Me.Ex_Fabric2.TabStop = False
        Me.Ex_Fabric2.Tag = "2"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.Location = New System.Drawing.Point(58, 129)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(35, 13)
        Me.Label202.TabIndex = 80
        Me.Label202.Text = "9""  H "
        '
        'Ex_Fabric1
        '
        Me.Ex_Fabric1.Image = CType(resources.GetObject("Ex_Fabric1.Image"), System.Drawing.Image)
        Me.Ex_Fabric1.Location = New System.Drawing.Point(18, 98)
        Me.Ex_Fabric1.Name = "Ex_Fabric1"
        Me.Ex_Fabric1.Size = New System.Drawing.Size(115, 27)
        Me.Ex_Fabric1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Fabric1.TabIndex = 79
        Me.Ex_Fabric1.TabStop = False
        Me.Ex_Fabric1.Tag = "1"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.Location = New System.Drawing.Point(187, 95)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(38, 13)
        Me.Label200.TabIndex = 78
        Me.Label200.Text = "21""  H"
        '
        'Ex_Fabric5
        '
        Me.Ex_Fabric5.Image = CType(resources.GetObject("Ex_Fabric5.Image"), System.Drawing.Image)
        Me.Ex_Fabric5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Fabric5.Name = "Ex_Fabric5"
        Me.Ex_Fabric5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Fabric5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Fabric5.TabIndex = 77
        Me.Ex_Fabric5.TabStop = False
        Me.Ex_Fabric5.Tag = "5"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(94, 7)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(113, 13)
        Me.Label28.TabIndex = 76
        Me.Label28.Text = "Fabric Elements (KEN)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(318, 143)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 13)
        Me.Label29.TabIndex = 75
        Me.Label29.Text = "36""  H"
        '
        'Ex_Fabric12
        '
        Me.Ex_Fabric12.Image = CType(resources.GetObject("Ex_Fabric12.Image"), System.Drawing.Image)
        Me.Ex_Fabric12.Location = New System.Drawing.Point(280, 171)
        Me.Ex_Fabric12.Name = "Ex_Fabric12"
        Me.Ex_Fabric12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Fabric12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric12.TabIndex = 74
        Me.Ex_Fabric12.TabStop = False
        Me.Ex_Fabric12.Tag = "12"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Location = New System.Drawing.Point(318, 311)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(38, 13)
        Me.Label129.TabIndex = 73
        Me.Label129.Text = "45""  H"
        '
        'Ex_Fabric10
        '
        Me.Ex_Fabric10.Image = CType(resources.GetObject("Ex_Fabric10.Image"), System.Drawing.Image)
        Me.Ex_Fabric10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Fabric10.Name = "Ex_Fabric10"
        Me.Ex_Fabric10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Fabric10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric10.TabIndex = 72
        Me.Ex_Fabric10.TabStop = False
        Me.Ex_Fabric10.Tag = "10"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Location = New System.Drawing.Point(187, 311)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(38, 13)
        Me.Label130.TabIndex = 71
        Me.Label130.Text = "30""  H"
        '
        'Ex_Fabric8
        '
        Me.Ex_Fabric8.Image = CType(resources.GetObject("Ex_Fabric8.Image"), System.Drawing.Image)
        Me.Ex_Fabric8.Location = New System.Drawing.Point(149, 216)
        Me.Ex_Fabric8.Name = "Ex_Fabric8"
        Me.Ex_Fabric8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Fabric8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric8.TabIndex = 70
        Me.Ex_Fabric8.TabStop = False
        Me.Ex_Fabric8.Tag = "8"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Location = New System.Drawing.Point(187, 192)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(38, 13)
        Me.Label131.TabIndex = 69
        Me.Label131.Text = "24""  H"
        '
        'Ex_Fabric6
        '
        Me.Ex_Fabric6.Image = CType(resources.GetObject("Ex_Fabric6.Image"), System.Drawing.Image)
        Me.Ex_Fabric6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Fabric6.Name = "Ex_Fabric6"
        Me.Ex_Fabric6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Fabric6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric6.TabIndex = 68
        Me.Ex_Fabric6.TabStop = False
        Me.Ex_Fabric6.Tag = "6"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Location = New System.Drawing.Point(56, 311)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(38, 13)
        Me.Label135.TabIndex = 67
        Me.Label135.Text = "15""  H"
        '
        'Ex_Fabric3
        '
        Me.Ex_Fabric3.Image = CType(resources.GetObject("Ex_Fabric3.Image"), System.Drawing.Image)
        Me.Ex_Fabric3.Location = New System.Drawing.Point(18, 261)
        Me.Ex_Fabric3.Name = "Ex_Fabric3"
        Me.Ex_Fabric3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Fabric3.TabIndex = 66
        Me.Ex_Fabric3.TabStop = False
        Me.Ex_Fabric3.Tag = "3"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Location = New System.Drawing.Point(59, 52)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(35, 13)
        Me.Label143.TabIndex = 65
        Me.Label143.Text = "6""  H "
        '
        'Ex_Fabric0
        '
        Me.Ex_Fabric0.Image = CType(resources.GetObject("Ex_Fabric0.Image"), System.Drawing.Image)
        Me.Ex_Fabric0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Fabric0.Name = "Ex_Fabric0"
        Me.Ex_Fabric0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Fabric0.TabIndex = 64
        Me.Ex_Fabric0.TabStop = False
        Me.Ex_Fabric0.Tag = "0"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.Label204)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_CorridorWidth2)
        Me.TabPage2.Controls.Add(Me.Label223)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_CorridorWidth1)
        Me.TabPage2.Controls.Add(Me.Label203)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_CorridorWidth5)
        Me.TabPage2.Controls.Add(Me.Label109)
        Me.TabPage2.Controls.Add(Me.Label110)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_CorridorWidth12)
        Me.TabPage2.Controls.Add(Me.Label144)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_CorridorWidth10)
        Me.TabPage2.Controls.Add(Me.Label145)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_CorridorWidth8)
        Me.TabPage2.Controls.Add(Me.Label146)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_CorridorWidth6)
        Me.TabPage2.Controls.Add(Me.Label147)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_CorridorWidth3)
        Me.TabPage2.Controls.Add(Me.Label148)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_CorridorWidth0)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(285, 349)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "KENC"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.Location = New System.Drawing.Point(56, 214)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(38, 13)
        Me.Label204.TabIndex = 82
        Me.Label204.Text = "12""  H"
        '
        'Ex_Fabric_CorridorWidth2
        '
        Me.Ex_Fabric_CorridorWidth2.Image = CType(resources.GetObject("Ex_Fabric_CorridorWidth2.Image"), System.Drawing.Image)
        Me.Ex_Fabric_CorridorWidth2.Location = New System.Drawing.Point(18, 174)
        Me.Ex_Fabric_CorridorWidth2.Name = "Ex_Fabric_CorridorWidth2"
        Me.Ex_Fabric_CorridorWidth2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Fabric_CorridorWidth2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Fabric_CorridorWidth2.TabIndex = 81
        Me.Ex_Fabric_CorridorWidth2.TabStop = False
        Me.Ex_Fabric_CorridorWidth2.Tag = "2"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.BackColor = System.Drawing.Color.Transparent
        Me.Label223.Location = New System.Drawing.Point(58, 129)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(35, 13)
        Me.Label223.TabIndex = 80
        Me.Label223.Text = "9""  H "
        '
        'Ex_Fabric_CorridorWidth1
        '
        Me.Ex_Fabric_CorridorWidth1.Image = CType(resources.GetObject("Ex_Fabric_CorridorWidth1.Image"), System.Drawing.Image)
        Me.Ex_Fabric_CorridorWidth1.Location = New System.Drawing.Point(18, 98)
        Me.Ex_Fabric_CorridorWidth1.Name = "Ex_Fabric_CorridorWidth1"
        Me.Ex_Fabric_CorridorWidth1.Size = New System.Drawing.Size(115, 27)
        Me.Ex_Fabric_CorridorWidth1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Fabric_CorridorWidth1.TabIndex = 79
        Me.Ex_Fabric_CorridorWidth1.TabStop = False
        Me.Ex_Fabric_CorridorWidth1.Tag = "1"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        Me.Label203.Location = New System.Drawing.Point(187, 95)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(38, 13)
        Me.Label203.TabIndex = 78
        Me.Label203.Text = "21""  H"
        '
        'Ex_Fabric_CorridorWidth5
        '
        Me.Ex_Fabric_CorridorWidth5.Image = CType(resources.GetObject("Ex_Fabric_CorridorWidth5.Image"), System.Drawing.Image)
        Me.Ex_Fabric_CorridorWidth5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Fabric_CorridorWidth5.Name = "Ex_Fabric_CorridorWidth5"
        Me.Ex_Fabric_CorridorWidth5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Fabric_CorridorWidth5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Fabric_CorridorWidth5.TabIndex = 77
        Me.Ex_Fabric_CorridorWidth5.TabStop = False
        Me.Ex_Fabric_CorridorWidth5.Tag = "5"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Location = New System.Drawing.Point(43, 7)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(196, 13)
        Me.Label109.TabIndex = 76
        Me.Label109.Text = "Fabric Elements - Corridor Width (KENC)"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Location = New System.Drawing.Point(318, 143)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(38, 13)
        Me.Label110.TabIndex = 75
        Me.Label110.Text = "36""  H"
        '
        'Ex_Fabric_CorridorWidth12
        '
        Me.Ex_Fabric_CorridorWidth12.Image = CType(resources.GetObject("Ex_Fabric_CorridorWidth12.Image"), System.Drawing.Image)
        Me.Ex_Fabric_CorridorWidth12.Location = New System.Drawing.Point(280, 171)
        Me.Ex_Fabric_CorridorWidth12.Name = "Ex_Fabric_CorridorWidth12"
        Me.Ex_Fabric_CorridorWidth12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Fabric_CorridorWidth12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric_CorridorWidth12.TabIndex = 74
        Me.Ex_Fabric_CorridorWidth12.TabStop = False
        Me.Ex_Fabric_CorridorWidth12.Tag = "12"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Location = New System.Drawing.Point(318, 311)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(38, 13)
        Me.Label144.TabIndex = 73
        Me.Label144.Text = "45""  H"
        '
        'Ex_Fabric_CorridorWidth10
        '
        Me.Ex_Fabric_CorridorWidth10.Image = CType(resources.GetObject("Ex_Fabric_CorridorWidth10.Image"), System.Drawing.Image)
        Me.Ex_Fabric_CorridorWidth10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Fabric_CorridorWidth10.Name = "Ex_Fabric_CorridorWidth10"
        Me.Ex_Fabric_CorridorWidth10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Fabric_CorridorWidth10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric_CorridorWidth10.TabIndex = 72
        Me.Ex_Fabric_CorridorWidth10.TabStop = False
        Me.Ex_Fabric_CorridorWidth10.Tag = "10"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Location = New System.Drawing.Point(187, 311)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(38, 13)
        Me.Label145.TabIndex = 71
        Me.Label145.Text = "30""  H"
        '
        'Ex_Fabric_CorridorWidth8
        '
        Me.Ex_Fabric_CorridorWidth8.Image = CType(resources.GetObject("Ex_Fabric_CorridorWidth8.Image"), System.Drawing.Image)
        Me.Ex_Fabric_CorridorWidth8.Location = New System.Drawing.Point(149, 216)
        Me.Ex_Fabric_CorridorWidth8.Name = "Ex_Fabric_CorridorWidth8"
        Me.Ex_Fabric_CorridorWidth8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Fabric_CorridorWidth8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric_CorridorWidth8.TabIndex = 70
        Me.Ex_Fabric_CorridorWidth8.TabStop = False
        Me.Ex_Fabric_CorridorWidth8.Tag = "8"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Location = New System.Drawing.Point(187, 192)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(38, 13)
        Me.Label146.TabIndex = 69
        Me.Label146.Text = "24""  H"
        '
        'Ex_Fabric_CorridorWidth6
        '
        Me.Ex_Fabric_CorridorWidth6.Image = CType(resources.GetObject("Ex_Fabric_CorridorWidth6.Image"), System.Drawing.Image)
        Me.Ex_Fabric_CorridorWidth6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Fabric_CorridorWidth6.Name = "Ex_Fabric_CorridorWidth6"
        Me.Ex_Fabric_CorridorWidth6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Fabric_CorridorWidth6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Fabric_CorridorWidth6.TabIndex = 68
        Me.Ex_Fabric_CorridorWidth6.TabStop = False
        Me.Ex_Fabric_CorridorWidth6.Tag = "6"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Location = New System.Drawing.Point(56, 311)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(38, 13)
        Me.Label147.TabIndex = 67
        Me.Label147.Text = "15""  H"
        '
        'Ex_Fabric_CorridorWidth3
        '
        Me.Ex_Fabric_CorridorWidth3.Image = CType(resources.GetObject("Ex_Fabric_CorridorWidth3.Image"), System.Drawing.Image)
        Me.Ex_Fabric_CorridorWidth3.Location = New System.Drawing.Point(18, 261)
        Me.Ex_Fabric_CorridorWidth3.Name = "Ex_Fabric_CorridorWidth3"
        Me.Ex_Fabric_CorridorWidth3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Fabric_CorridorWidth3.TabIndex = 66
        Me.Ex_Fabric_CorridorWidth3.TabStop = False
        Me.Ex_Fabric_CorridorWidth3.Tag = "3"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Location = New System.Drawing.Point(59, 52)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(35, 13)
        Me.Label148.TabIndex = 65
        Me.Label148.Text = "6""  H "
        '
        'Ex_Fabric_CorridorWidth0
        '
        Me.Ex_Fabric_CorridorWidth0.Image = CType(resources.GetObject("Ex_Fabric_CorridorWidth0.Image"), System.Drawing.Image)
        Me.Ex_Fabric_CorridorWidth0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Fabric_CorridorWidth0.Name = "Ex_Fabric_CorridorWidth0"
    End Sub

End Class
