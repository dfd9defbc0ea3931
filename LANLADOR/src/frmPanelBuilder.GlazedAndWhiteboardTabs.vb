Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(7, 49)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(250, 1)
        Me.Label132.TabIndex = 12
        '
        'Ex_AddFrame_4
        '
        Me.Ex_AddFrame_4.Image = CType(resources.GetObject("Ex_AddFrame_4.Image"), System.Drawing.Image)
        Me.Ex_AddFrame_4.Location = New System.Drawing.Point(199, 229)
        Me.Ex_AddFrame_4.Name = "Ex_AddFrame_4"
        Me.Ex_AddFrame_4.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_4.TabIndex = 1
        Me.Ex_AddFrame_4.TabStop = False
        Me.Ex_AddFrame_4.Tag = "4"
        '
        'lblAddOnNumber4
        '
        Me.lblAddOnNumber4.AutoSize = True
        Me.lblAddOnNumber4.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber4.Location = New System.Drawing.Point(221, 210)
        Me.lblAddOnNumber4.Name = "lblAddOnNumber4"
        Me.lblAddOnNumber4.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber4.TabIndex = 3
        Me.lblAddOnNumber4.Tag = "4"
        Me.lblAddOnNumber4.Text = "0"
        '
        'Ex_AddFrame_0
        '
        Me.Ex_AddFrame_0.Image = CType(resources.GetObject("Ex_AddFrame_0.Image"), System.Drawing.Image)
        Me.Ex_AddFrame_0.Location = New System.Drawing.Point(114, 78)
        Me.Ex_AddFrame_0.Name = "Ex_AddFrame_0"
        Me.Ex_AddFrame_0.Size = New System.Drawing.Size(56, 14)
        Me.Ex_AddFrame_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_0.TabIndex = 0
        Me.Ex_AddFrame_0.TabStop = False
        Me.Ex_AddFrame_0.Tag = "0"
        '
        'Tab_Page8
        '
        Me.Tab_Page8.Controls.Add(Me.TabPage8)
        Me.Tab_Page8.Location = New System.Drawing.Point(383, 65)
        Me.Tab_Page8.Name = "Tab_Page8"
        Me.Tab_Page8.Padding = New System.Drawing.Point(90, 3)
        Me.Tab_Page8.SelectedIndex = 0
        Me.Tab_Page8.Size = New System.Drawing.Size(292, 372)
        Me.Tab_Page8.TabIndex = 49
        Me.Tab_Page8.TabStop = False
        Me.Tab_Page8.Tag = "8"
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8.Controls.Add(Me.Label83)
        Me.TabPage8.Controls.Add(Me.Label82)
        Me.TabPage8.Controls.Add(Me.Label86)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural8)
        Me.TabPage8.Controls.Add(Me.Label87)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural7)
        Me.TabPage8.Controls.Add(Me.Label88)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural6)
        Me.TabPage8.Controls.Add(Me.Label89)
        Me.TabPage8.Controls.Add(Me.Ex_Architectural5)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(284, 346)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Architectural Elements"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(159, 30)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(95, 13)
        Me.Label83.TabIndex = 55
        Me.Label83.Text = "Embossed (PAME)"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(28, 30)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(95, 13)
        Me.Label82.TabIndex = 54
        Me.Label82.Text = "Perforated (PAMP)"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(165, 261)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(73, 13)
        Me.Label86.TabIndex = 42
        Me.Label86.Text = "26""Embossed"
        '
        'Ex_Architectural8
        '
        Me.Ex_Architectural8.Image = CType(resources.GetObject("Ex_Architectural8.Image"), System.Drawing.Image)
        Me.Ex_Architectural8.Location = New System.Drawing.Point(146, 180)
        Me.Ex_Architectural8.Name = "Ex_Architectural8"
        Me.Ex_Architectural8.Size = New System.Drawing.Size(115, 78)
        Me.Ex_Architectural8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Architectural8.TabIndex = 41
        Me.Ex_Architectural8.TabStop = False
        Me.Ex_Architectural8.Tag = "3"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Location = New System.Drawing.Point(165, 116)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(76, 13)
        Me.Label87.TabIndex = 40
        Me.Label87.Text = "15"" Embossed"
        '
        'Ex_Architectural7
        '
        Me.Ex_Architectural7.Image = CType(resources.GetObject("Ex_Architectural7.Image"), System.Drawing.Image)
        Me.Ex_Architectural7.Location = New System.Drawing.Point(146, 70)
        Me.Ex_Architectural7.Name = "Ex_Architectural7"
        Me.Ex_Architectural7.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural7.TabIndex = 39
        Me.Ex_Architectural7.TabStop = False
        Me.Ex_Architectural7.Tag = "1"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Location = New System.Drawing.Point(34, 261)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(76, 13)
        Me.Label88.TabIndex = 38
        Me.Label88.Text = "26"" Perforated"
        '
        'Ex_Architectural6
        '
        Me.Ex_Architectural6.Image = CType(resources.GetObject("Ex_Architectural6.Image"), System.Drawing.Image)
        Me.Ex_Architectural6.Location = New System.Drawing.Point(15, 180)
        Me.Ex_Architectural6.Name = "Ex_Architectural6"
        Me.Ex_Architectural6.Size = New System.Drawing.Size(115, 78)
        Me.Ex_Architectural6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Architectural6.TabIndex = 37
        Me.Ex_Architectural6.TabStop = False
        Me.Ex_Architectural6.Tag = "3"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Location = New System.Drawing.Point(34, 116)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(76, 13)
        Me.Label89.TabIndex = 36
        Me.Label89.Text = "15"" Perforated"
        '
        'Ex_Architectural5
        '
        Me.Ex_Architectural5.Image = CType(resources.GetObject("Ex_Architectural5.Image"), System.Drawing.Image)
        Me.Ex_Architectural5.Location = New System.Drawing.Point(15, 70)
        Me.Ex_Architectural5.Name = "Ex_Architectural5"
        Me.Ex_Architectural5.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural5.TabIndex = 35
        Me.Ex_Architectural5.TabStop = False
        Me.Ex_Architectural5.Tag = "1"
        '
        'Tab_Page11
        '
        Me.Tab_Page11.Controls.Add(Me.TabPage19)
        Me.Tab_Page11.Controls.Add(Me.TabPage20)
        Me.Tab_Page11.Controls.Add(Me.TabPage22)
        Me.Tab_Page11.Location = New System.Drawing.Point(383, 65)
        Me.Tab_Page11.Name = "Tab_Page11"
        Me.Tab_Page11.Padding = New System.Drawing.Point(20, 3)
        Me.Tab_Page11.SelectedIndex = 0
        Me.Tab_Page11.Size = New System.Drawing.Size(292, 372)
        Me.Tab_Page11.TabIndex = 53
        Me.Tab_Page11.TabStop = False
        Me.Tab_Page11.Tag = "11"
        '
        'TabPage19
        '
        Me.TabPage19.AutoScroll = True
        Me.TabPage19.BackColor = System.Drawing.Color.White
        Me.TabPage19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage19.Controls.Add(Me.Label147)
        Me.TabPage19.Controls.Add(Me.Label148)
        Me.TabPage19.Controls.Add(Me.Label43)
        Me.TabPage19.Controls.Add(Me.Label56)
        Me.TabPage19.Controls.Add(Me.Ex_Glazed1)
        Me.TabPage19.Controls.Add(Me.Ex_Glazed5)
        Me.TabPage19.Controls.Add(Me.Label49)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(284, 346)
        Me.TabPage19.TabIndex = 0
        Me.TabPage19.Text = "Single Glazed"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Location = New System.Drawing.Point(167, 70)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(72, 13)
        Me.Label147.TabIndex = 57
        Me.Label147.Text = "Double (PTD)"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Location = New System.Drawing.Point(35, 70)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(69, 13)
        Me.Label148.TabIndex = 56
        Me.Label148.Text = " Single (PTS)"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(89, 30)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(104, 13)
        Me.Label43.TabIndex = 55
        Me.Label43.Text = "Glazed Element (PT)"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Location = New System.Drawing.Point(44, 137)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(56, 13)
        Me.Label56.TabIndex = 32
        Me.Label56.Text = "15"" Single"
        '
        'Ex_Glazed1
        '
        Me.Ex_Glazed1.Image = CType(resources.GetObject("Ex_Glazed1.Image"), System.Drawing.Image)
        Me.Ex_Glazed1.Location = New System.Drawing.Point(15, 90)
        Me.Ex_Glazed1.Name = "Ex_Glazed1"
        Me.Ex_Glazed1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed1.TabIndex = 31
        Me.Ex_Glazed1.TabStop = False
        Me.Ex_Glazed1.Tag = "1"
        '
        'Ex_Glazed5
        '
        Me.Ex_Glazed5.Image = CType(resources.GetObject("Ex_Glazed5.Image"), System.Drawing.Image)
        Me.Ex_Glazed5.Location = New System.Drawing.Point(146, 90)
        Me.Ex_Glazed5.Name = "Ex_Glazed5"
        Me.Ex_Glazed5.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed5.TabIndex = 23
        Me.Ex_Glazed5.TabStop = False
        Me.Ex_Glazed5.Tag = "1"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Location = New System.Drawing.Point(173, 137)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(61, 13)
        Me.Label49.TabIndex = 24
        Me.Label49.Text = "15"" Double"
        '
        'TabPage20
        '
        Me.TabPage20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage20.Controls.Add(Me.Label146)
        Me.TabPage20.Controls.Add(Me.Label145)
        Me.TabPage20.Controls.Add(Me.Label144)
        Me.TabPage20.Controls.Add(Me.Label53)
        Me.TabPage20.Controls.Add(Me.Label52)
        Me.TabPage20.Controls.Add(Me.Ex_Glazed8)
        Me.TabPage20.Controls.Add(Me.Ex_Glazed4)
        Me.TabPage20.Controls.Add(Me.Label51)
        Me.TabPage20.Controls.Add(Me.Ex_Glazed7)
        Me.TabPage20.Controls.Add(Me.Label54)
        Me.TabPage20.Controls.Add(Me.Label50)
        Me.TabPage20.Controls.Add(Me.Ex_Glazed6)
        Me.TabPage20.Controls.Add(Me.Ex_Glazed3)
        Me.TabPage20.Controls.Add(Me.Ex_Glazed2)
        Me.TabPage20.Controls.Add(Me.Label55)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(284, 346)
        Me.TabPage20.TabIndex = 1
        Me.TabPage20.Text = "Double Glazed"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Location = New System.Drawing.Point(164, 70)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(80, 13)
        Me.Label146.TabIndex = 58
        Me.Label146.Text = "Double (PAGD)"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Location = New System.Drawing.Point(36, 70)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(74, 13)
        Me.Label145.TabIndex = 57
        Me.Label145.Text = "Single (PAGS)"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(55, 30)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(174, 13)
        Me.Label144.TabIndex = 56
        Me.Label144.Text = "Architectural Glazed Element (PAG)"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(38, 207)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(68, 13)
        Me.Label53.TabIndex = 38
        Me.Label53.Text = "15"" Dot Solo"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(169, 208)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(68, 13)
        Me.Label52.TabIndex = 30
        Me.Label52.Text = "15"" Dot Solo"
        '
        'Ex_Glazed8
        '
        Me.Ex_Glazed8.Image = CType(resources.GetObject("Ex_Glazed8.Image"), System.Drawing.Image)
        Me.Ex_Glazed8.Location = New System.Drawing.Point(146, 161)
        Me.Ex_Glazed8.Name = "Ex_Glazed8"
        Me.Ex_Glazed8.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed8.TabIndex = 29
        Me.Ex_Glazed8.TabStop = False
        Me.Ex_Glazed8.Tag = "1"
        '
        'Ex_Glazed4
        '
        Me.Ex_Glazed4.Image = CType(resources.GetObject("Ex_Glazed4.Image"), System.Drawing.Image)
        Me.Ex_Glazed4.Location = New System.Drawing.Point(15, 160)
        Me.Ex_Glazed4.Name = "Ex_Glazed4"
        Me.Ex_Glazed4.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed4.TabIndex = 37
        Me.Ex_Glazed4.TabStop = False
        Me.Ex_Glazed4.Tag = "1"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(174, 281)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(59, 13)
        Me.Label51.TabIndex = 28
        Me.Label51.Text = "15"" Circled"
        Me.Label51.Visible = False
        '
        'Ex_Glazed7
        '
        Me.Ex_Glazed7.Image = CType(resources.GetObject("Ex_Glazed7.Image"), System.Drawing.Image)
        Me.Ex_Glazed7.Location = New System.Drawing.Point(146, 234)
        Me.Ex_Glazed7.Name = "Ex_Glazed7"
        Me.Ex_Glazed7.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed7.TabIndex = 27
        Me.Ex_Glazed7.TabStop = False
        Me.Ex_Glazed7.Tag = "1"
        Me.Ex_Glazed7.Visible = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Location = New System.Drawing.Point(41, 280)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(62, 13)
        Me.Label54.TabIndex = 36
        Me.Label54.Text = "15""  Circled"
        Me.Label54.Visible = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Location = New System.Drawing.Point(166, 137)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(75, 13)
        Me.Label50.TabIndex = 26
        Me.Label50.Text = "15""  Louvered"
        '
        'Ex_Glazed6
        '
        Me.Ex_Glazed6.Image = CType(resources.GetObject("Ex_Glazed6.Image"), System.Drawing.Image)
        Me.Ex_Glazed6.Location = New System.Drawing.Point(146, 90)
        Me.Ex_Glazed6.Name = "Ex_Glazed6"
        Me.Ex_Glazed6.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed6.TabIndex = 25
        Me.Ex_Glazed6.TabStop = False
        Me.Ex_Glazed6.Tag = "1"
        '
        'Ex_Glazed3
        '
        Me.Ex_Glazed3.Image = CType(resources.GetObject("Ex_Glazed3.Image"), System.Drawing.Image)
        Me.Ex_Glazed3.Location = New System.Drawing.Point(15, 233)
        Me.Ex_Glazed3.Name = "Ex_Glazed3"
        Me.Ex_Glazed3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed3.TabIndex = 35
        Me.Ex_Glazed3.TabStop = False
        Me.Ex_Glazed3.Tag = "1"
        Me.Ex_Glazed3.Visible = False
        '
        'Ex_Glazed2
        '
        Me.Ex_Glazed2.Image = CType(resources.GetObject("Ex_Glazed2.Image"), System.Drawing.Image)
        Me.Ex_Glazed2.Location = New System.Drawing.Point(15, 90)
        Me.Ex_Glazed2.Name = "Ex_Glazed2"
        Me.Ex_Glazed2.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed2.TabIndex = 33
        Me.Ex_Glazed2.TabStop = False
        Me.Ex_Glazed2.Tag = "1"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Location = New System.Drawing.Point(36, 137)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(72, 13)
        Me.Label55.TabIndex = 34
        Me.Label55.Text = "15"" Louvered"
        '
        'TabPage22
        '
        Me.TabPage22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage22.Controls.Add(Me.Label44)
        Me.TabPage22.Controls.Add(Me.Label48)
        Me.TabPage22.Controls.Add(Me.Ex_Open)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(284, 346)
        Me.TabPage22.TabIndex = 2
        Me.TabPage22.Text = "Open"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(89, 30)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(105, 13)
        Me.Label44.TabIndex = 53
        Me.Label44.Text = "Open Element (PTN)"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Location = New System.Drawing.Point(53, 137)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(38, 13)
        Me.Label48.TabIndex = 24
        Me.Label48.Text = "15""  H"
        '
        'Ex_Open
        '
        Me.Ex_Open.Image = CType(resources.GetObject("Ex_Open.Image"), System.Drawing.Image)
        Me.Ex_Open.Location = New System.Drawing.Point(15, 90)
        Me.Ex_Open.Name = "Ex_Open"
        Me.Ex_Open.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Open.TabIndex = 23
        Me.Ex_Open.TabStop = False
        Me.Ex_Open.Tag = "1"
        '
        'Tab_Page3
        '
        Me.Tab_Page3.Controls.Add(Me.TabPage18)
        Me.Tab_Page3.Location = New System.Drawing.Point(383, 65)
        Me.Tab_Page3.Name = "Tab_Page3"
        Me.Tab_Page3.Padding = New System.Drawing.Point(91, 3)
        Me.Tab_Page3.SelectedIndex = 0
        Me.Tab_Page3.Size = New System.Drawing.Size(292, 372)
        Me.Tab_Page3.TabIndex = 57
        Me.Tab_Page3.TabStop = False
        Me.Tab_Page3.Tag = "3"
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.Panel2)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(284, 346)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Whiteboard Elements"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TabControl2)
        Me.Panel2.Location = New System.Drawing.Point(-1, -1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(284, 352)
        Me.Panel2.TabIndex = 0
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Location = New System.Drawing.Point(-3, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Padding = New System.Drawing.Point(15, 3)
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(288, 350)
        Me.TabControl2.TabIndex = 53
        Me.TabControl2.TabStop = False
        Me.TabControl2.Tag = "3"
        '
        'TabPage5
        '
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.Label151)
        Me.TabPage5.Controls.Add(Me.Ex_Whiteboard1)
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Controls.Add(Me.Ex_Whiteboard2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(280, 324)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "PAWNN"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(92, 22)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(95, 13)
        Me.Label151.TabIndex = 52
        Me.Label151.Text = "No Tray (PAWNN)"
        '
        'Ex_Whiteboard1
        '
        Me.Ex_Whiteboard1.Image = CType(resources.GetObject("Ex_Whiteboard1.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard1.Location = New System.Drawing.Point(16, 62)
        Me.Ex_Whiteboard1.Name = "Ex_Whiteboard1"
        Me.Ex_Whiteboard1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Whiteboard1.TabIndex = 29
        Me.Ex_Whiteboard1.TabStop = False
        Me.Ex_Whiteboard1.Tag = "1"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(54, 253)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "30""  H"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(54, 108)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(38, 13)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "15""  H"
        '
        'Ex_Whiteboard2
        '
        Me.Ex_Whiteboard2.Image = CType(resources.GetObject("Ex_Whiteboard2.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard2.Location = New System.Drawing.Point(16, 160)
        Me.Ex_Whiteboard2.Name = "Ex_Whiteboard2"
        Me.Ex_Whiteboard2.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Whiteboard2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Whiteboard2.TabIndex = 31
        Me.Ex_Whiteboard2.TabStop = False
        Me.Ex_Whiteboard2.Tag = "4"
        '
        'TabPage9
        '
        Me.TabPage9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9.Controls.Add(Me.Label12)
        Me.TabPage9.Controls.Add(Me.Ex_Whiteboard3)
        Me.TabPage9.Controls.Add(Me.Label42)
        Me.TabPage9.Controls.Add(Me.Label91)
        Me.TabPage9.Controls.Add(Me.Ex_Whiteboard4)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(280, 324)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "PAWNT"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(88, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 13)
        Me.Label12.TabIndex = 57
        Me.Label12.Text = "With Tray (PAWNT)"
        '
        'Ex_Whiteboard3
        '
        Me.Ex_Whiteboard3.Image = CType(resources.GetObject("Ex_Whiteboard3.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard3.Location = New System.Drawing.Point(16, 62)
        Me.Ex_Whiteboard3.Name = "Ex_Whiteboard3"
        Me.Ex_Whiteboard3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Whiteboard3.TabIndex = 53
        Me.Ex_Whiteboard3.TabStop = False
        Me.Ex_Whiteboard3.Tag = "1"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(54, 253)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(38, 13)
        Me.Label42.TabIndex = 56
        Me.Label42.Text = "30""  H"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Location = New System.Drawing.Point(54, 108)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(38, 13)
        Me.Label91.TabIndex = 54
        Me.Label91.Text = "15""  H"
        '
        'Ex_Whiteboard4
        '
        Me.Ex_Whiteboard4.Image = CType(resources.GetObject("Ex_Whiteboard4.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard4.Location = New System.Drawing.Point(16, 160)
        Me.Ex_Whiteboard4.Name = "Ex_Whiteboard4"
        Me.Ex_Whiteboard4.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Whiteboard4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Whiteboard4.TabIndex = 55
        Me.Ex_Whiteboard4.TabStop = False
        Me.Ex_Whiteboard4.Tag = "4"
        '
        'TabPage10
        '
        Me.TabPage10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage10.Controls.Add(Me.Label111)
        Me.TabPage10.Controls.Add(Me.Ex_Whiteboard5)
        Me.TabPage10.Controls.Add(Me.Label152)
        Me.TabPage10.Controls.Add(Me.Label153)
        Me.TabPage10.Controls.Add(Me.Ex_Whiteboard6)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(280, 324)
        Me.TabPage10.TabIndex = 3
        Me.TabPage10.Text = "PAWSN"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(56, 22)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(166, 13)
        Me.Label111.TabIndex = 57
        Me.Label111.Text = "Square Profile, No Tray (PAWSN)"
        '
        'Ex_Whiteboard5
        '
        Me.Ex_Whiteboard5.Image = CType(resources.GetObject("Ex_Whiteboard5.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard5.Location = New System.Drawing.Point(16, 62)
        Me.Ex_Whiteboard5.Name = "Ex_Whiteboard5"
        Me.Ex_Whiteboard5.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Whiteboard5.TabIndex = 53
        Me.Ex_Whiteboard5.TabStop = False
        Me.Ex_Whiteboard5.Tag = "1"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Location = New System.Drawing.Point(54, 253)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(38, 13)
        Me.Label152.TabIndex = 56
        Me.Label152.Text = "30""  H"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Location = New System.Drawing.Point(54, 108)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(38, 13)
        Me.Label153.TabIndex = 54
        Me.Label153.Text = "15""  H"
        '
        'Ex_Whiteboard6
        '
        Me.Ex_Whiteboard6.Image = CType(resources.GetObject("Ex_Whiteboard6.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard6.Location = New System.Drawing.Point(16, 160)
        Me.Ex_Whiteboard6.Name = "Ex_Whiteboard6"
        Me.Ex_Whiteboard6.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Whiteboard6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Whiteboard6.TabIndex = 55
        Me.Ex_Whiteboard6.TabStop = False
        Me.Ex_Whiteboard6.Tag = "4"
        '
        'TabPage12
        '
        Me.TabPage12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage12.Controls.Add(Me.Label154)
        Me.TabPage12.Controls.Add(Me.Ex_Whiteboard7)
        Me.TabPage12.Controls.Add(Me.Label155)
        Me.TabPage12.Controls.Add(Me.Label156)
        Me.TabPage12.Controls.Add(Me.Ex_Whiteboard8)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(280, 324)
        Me.TabPage12.TabIndex = 4
        Me.TabPage12.Text = "PAWST"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(53, 22)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(173, 13)
        Me.Label154.TabIndex = 57
        Me.Label154.Text = "Square Profile, With Tray (PAWST)"
        '
        'Ex_Whiteboard7
        '
        Me.Ex_Whiteboard7.Image = CType(resources.GetObject("Ex_Whiteboard7.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard7.Location = New System.Drawing.Point(16, 62)
        Me.Ex_Whiteboard7.Name = "Ex_Whiteboard7"
        Me.Ex_Whiteboard7.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Whiteboard7.TabIndex = 53
        Me.Ex_Whiteboard7.TabStop = False
        Me.Ex_Whiteboard7.Tag = "1"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Location = New System.Drawing.Point(54, 253)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(38, 13)
        Me.Label155.TabIndex = 56
        Me.Label155.Text = "30""  H"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Location = New System.Drawing.Point(54, 108)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(38, 13)
        Me.Label156.TabIndex = 54
        Me.Label156.Text = "15""  H"
        '
        'Ex_Whiteboard8
        '
        Me.Ex_Whiteboard8.Image = CType(resources.GetObject("Ex_Whiteboard8.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard8.Location = New System.Drawing.Point(16, 160)
        Me.Ex_Whiteboard8.Name = "Ex_Whiteboard8"
        Me.Ex_Whiteboard8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Whiteboard8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Whiteboard8.TabIndex = 55
        Me.Ex_Whiteboard8.TabStop = False
        Me.Ex_Whiteboard8.Tag = "4"
        '
        'Tab_Page12
        '
        Me.Tab_Page12.Controls.Add(Me.TabPage6)
        Me.Tab_Page12.Controls.Add(Me.TabPage7)
        Me.Tab_Page12.Controls.Add(Me.TabPage17)
        Me.Tab_Page12.Location = New System.Drawing.Point(383, 65)
        Me.Tab_Page12.Name = "Tab_Page12"
        Me.Tab_Page12.Padding = New System.Drawing.Point(7, 3)
        Me.Tab_Page12.SelectedIndex = 0
        Me.Tab_Page12.Size = New System.Drawing.Size(292, 372)
        Me.Tab_Page12.TabIndex = 48
        Me.Tab_Page12.TabStop = False
        Me.Tab_Page12.Tag = "12"
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6.Controls.Add(Me.Label113)
        Me.TabPage6.Controls.Add(Me.Label112)
        Me.TabPage6.Controls.Add(Me.Ex_ArchitecturalAccessDoor4)
        Me.TabPage6.Controls.Add(Me.Label41)
        Me.TabPage6.Controls.Add(Me.Label90)
        Me.TabPage6.Controls.Add(Me.Ex_AccessSplitDoor0)
        Me.TabPage6.Controls.Add(Me.Label40)
        Me.TabPage6.Controls.Add(Me.Ex_AccessDoor0)
        Me.TabPage6.Controls.Add(Me.Ex_ArchitecturalAccessDoor2)
        Me.TabPage6.Controls.Add(Me.Label47)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(284, 346)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "Access Door"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Location = New System.Drawing.Point(17, 30)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(111, 30)
        Me.Label113.TabIndex = 44
        Me.Label113.Text = "Access / Split Access    Door ( AD/ADH)"
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Location = New System.Drawing.Point(151, 30)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(105, 35)
        Me.Label112.TabIndex = 43
        Me.Label112.Text = "    Architectural   Access Door (PAD)"
        '
        'Ex_ArchitecturalAccessDoor4
        '
        Me.Ex_ArchitecturalAccessDoor4.Image = CType(resources.GetObject("Ex_ArchitecturalAccessDoor4.Image"), System.Drawing.Image)
        Me.Ex_ArchitecturalAccessDoor4.Location = New System.Drawing.Point(146, 70)
        Me.Ex_ArchitecturalAccessDoor4.Name = "Ex_ArchitecturalAccessDoor4"
        Me.Ex_ArchitecturalAccessDoor4.Size = New System.Drawing.Size(115, 18)
        Me.Ex_ArchitecturalAccessDoor4.TabIndex = 35
        Me.Ex_ArchitecturalAccessDoor4.TabStop = False
        Me.Ex_ArchitecturalAccessDoor4.Tag = "0"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(20, 156)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(105, 13)
        Me.Label41.TabIndex = 24
        Me.Label41.Text = "6"" Split Access Door"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Location = New System.Drawing.Point(146, 90)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(114, 13)
        Me.Label90.TabIndex = 36
        Me.Label90.Text = "6"" Dot Solo Embossed"
        '
        'Ex_AccessSplitDoor0
        '
        Me.Ex_AccessSplitDoor0.Image = CType(resources.GetObject("Ex_AccessSplitDoor0.Image"), System.Drawing.Image)
        Me.Ex_AccessSplitDoor0.Location = New System.Drawing.Point(15, 135)
        Me.Ex_AccessSplitDoor0.Name = "Ex_AccessSplitDoor0"
        Me.Ex_AccessSplitDoor0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_AccessSplitDoor0.TabIndex = 23
        Me.Ex_AccessSplitDoor0.TabStop = False
        Me.Ex_AccessSplitDoor0.Tag = "0"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(31, 90)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(82, 13)
        Me.Label40.TabIndex = 22
        Me.Label40.Text = "6"" Access Door"
        '
        'Ex_AccessDoor0
        '
        Me.Ex_AccessDoor0.Image = CType(resources.GetObject("Ex_AccessDoor0.Image"), System.Drawing.Image)
        Me.Ex_AccessDoor0.Location = New System.Drawing.Point(15, 70)
        Me.Ex_AccessDoor0.Name = "Ex_AccessDoor0"
        Me.Ex_AccessDoor0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_AccessDoor0.TabIndex = 21
        Me.Ex_AccessDoor0.TabStop = False
        Me.Ex_AccessDoor0.Tag = "0"
        '
        'Ex_ArchitecturalAccessDoor2
        '
        Me.Ex_ArchitecturalAccessDoor2.Image = CType(resources.GetObject("Ex_ArchitecturalAccessDoor2.Image"), System.Drawing.Image)
        Me.Ex_ArchitecturalAccessDoor2.Location = New System.Drawing.Point(146, 135)
        Me.Ex_ArchitecturalAccessDoor2.Name = "Ex_ArchitecturalAccessDoor2"
        Me.Ex_ArchitecturalAccessDoor2.Size = New System.Drawing.Size(115, 18)
        Me.Ex_ArchitecturalAccessDoor2.TabIndex = 31
        Me.Ex_ArchitecturalAccessDoor2.TabStop = False
        Me.Ex_ArchitecturalAccessDoor2.Tag = "0"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Location = New System.Drawing.Point(146, 156)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(114, 13)
        Me.Label47.TabIndex = 32
        Me.Label47.Text = "6"" Dot Solo Perforated"
        '
        'TabPage7
        '
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7.Controls.Add(Me.Label115)
        Me.TabPage7.Controls.Add(Me.Label114)
        Me.TabPage7.Controls.Add(Me.Label93)
        Me.TabPage7.Controls.Add(Me.Label92)
        Me.TabPage7.Controls.Add(Me.Ex_Power4)
        Me.TabPage7.Controls.Add(Me.Ex_Power1)
        Me.TabPage7.Controls.Add(Me.Label81)
        Me.TabPage7.Controls.Add(Me.Ex_Power2)
        Me.TabPage7.Controls.Add(Me.Ex_Power3)
        Me.TabPage7.Controls.Add(Me.Label80)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(284, 346)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "Power / Communications"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Location = New System.Drawing.Point(26, 30)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(71, 29)
        Me.Label115.TabIndex = 28
        Me.Label115.Text = "Power/Comm       (APC)"
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Location = New System.Drawing.Point(139, 30)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(128, 33)
        Me.Label114.TabIndex = 27
        Me.Label114.Text = "Power/Comm Sqr. Profile                 (APCS)"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Location = New System.Drawing.Point(159, 156)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(88, 13)
        Me.Label93.TabIndex = 24
        Me.Label93.Text = "6"" Power/Comm "
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Location = New System.Drawing.Point(30, 156)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(85, 13)
        Me.Label92.TabIndex = 24
        Me.Label92.Text = "6"" Power/Comm"
        '
        'Ex_Power4
        '
        Me.Ex_Power4.Image = CType(resources.GetObject("Ex_Power4.Image"), System.Drawing.Image)
        Me.Ex_Power4.Location = New System.Drawing.Point(146, 135)
        Me.Ex_Power4.Name = "Ex_Power4"
        Me.Ex_Power4.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Power4.TabIndex = 23
        Me.Ex_Power4.TabStop = False
        Me.Ex_Power4.Tag = "0"
        '
        'Ex_Power1
        '
        Me.Ex_Power1.Image = CType(resources.GetObject("Ex_Power1.Image"), System.Drawing.Image)
        Me.Ex_Power1.Location = New System.Drawing.Point(15, 70)
        Me.Ex_Power1.Name = "Ex_Power1"
        Me.Ex_Power1.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Power1.TabIndex = 21
        Me.Ex_Power1.TabStop = False
        Me.Ex_Power1.Tag = "0"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Location = New System.Drawing.Point(178, 90)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(51, 13)
        Me.Label81.TabIndex = 22
        Me.Label81.Text = "6"" Power"
        '
        'Ex_Power2
        '
        Me.Ex_Power2.Image = CType(resources.GetObject("Ex_Power2.Image"), System.Drawing.Image)
        Me.Ex_Power2.Location = New System.Drawing.Point(15, 135)
        Me.Ex_Power2.Name = "Ex_Power2"
        Me.Ex_Power2.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Power2.TabIndex = 23
        Me.Ex_Power2.TabStop = False
        Me.Ex_Power2.Tag = "0"
        '
        'Ex_Power3
        '
        Me.Ex_Power3.Image = CType(resources.GetObject("Ex_Power3.Image"), System.Drawing.Image)
        Me.Ex_Power3.Location = New System.Drawing.Point(146, 70)
        Me.Ex_Power3.Name = "Ex_Power3"
        Me.Ex_Power3.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Power3.TabIndex = 21
        Me.Ex_Power3.TabStop = False
        Me.Ex_Power3.Tag = "0"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Location = New System.Drawing.Point(47, 90)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(51, 13)
        Me.Label80.TabIndex = 22
        Me.Label80.Text = "6"" Power"
        '
        'TabPage17
        '
        Me.TabPage17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage17.Controls.Add(Me.Label116)
        Me.TabPage17.Controls.Add(Me.Label46)
        Me.TabPage17.Controls.Add(Me.Ex_AccessCover0)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(284, 346)
        Me.TabPage17.TabIndex = 2
        Me.TabPage17.Text = "Access Cover"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Location = New System.Drawing.Point(48, 30)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(186, 13)
        Me.Label116.TabIndex = 34
        Me.Label116.Text = "Access Cover - Square Profile (ADSC)"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(28, 90)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(87, 13)
        Me.Label46.TabIndex = 32
        Me.Label46.Text = "6"" Access Cover"
        '
        'Ex_AccessCover0
        '
        Me.Ex_AccessCover0.Image = CType(resources.GetObject("Ex_AccessCover0.Image"), System.Drawing.Image)
        Me.Ex_AccessCover0.Location = New System.Drawing.Point(15, 70)
        Me.Ex_AccessCover0.Name = "Ex_AccessCover0"
        Me.Ex_AccessCover0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_AccessCover0.TabIndex = 31
        Me.Ex_AccessCover0.TabStop = False
        Me.Ex_AccessCover0.Tag = "0"
        '
        'Tab_Page9
        '
        Me.Tab_Page9.Controls.Add(Me.TabPage25)
        Me.Tab_Page9.Controls.Add(Me.TabPage26)
        Me.Tab_Page9.Location = New System.Drawing.Point(383, 65)
        Me.Tab_Page9.Name = "Tab_Page9"
        Me.Tab_Page9.Padding = New System.Drawing.Point(32, 3)
        Me.Tab_Page9.SelectedIndex = 0
        Me.Tab_Page9.Size = New System.Drawing.Size(292, 372)
        Me.Tab_Page9.TabIndex = 56
        Me.Tab_Page9.TabStop = False
        Me.Tab_Page9.Tag = "9"
        '
        'TabPage25
        '
        Me.TabPage25.AutoScroll = True
        Me.TabPage25.BackColor = System.Drawing.Color.White
        Me.TabPage25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage25.Controls.Add(Me.Label149)
        Me.TabPage25.Controls.Add(Me.Label57)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable6)
        Me.TabPage25.Controls.Add(Me.Label58)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable5)
        Me.TabPage25.Controls.Add(Me.Label59)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable4)
        Me.TabPage25.Controls.Add(Me.Label60)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable3)
        Me.TabPage25.Controls.Add(Me.Label61)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable2)
        Me.TabPage25.Controls.Add(Me.Label62)
        Me.TabPage25.Controls.Add(Me.Ex_Tackable1)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(284, 346)
        Me.TabPage25.TabIndex = 0
        Me.TabPage25.Text = "Tackable"
        Me.TabPage25.ToolTipText = "Tackable Element"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(80, 30)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(123, 13)
        Me.Label149.TabIndex = 63
        Me.Label149.Text = "Tackable Element (PTA)"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
    End Sub

#End Region

End Class
