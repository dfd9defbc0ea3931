Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Ex_Architectural_corridor30
        '
        Me.Ex_Architectural_corridor30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Architectural_corridor30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Architectural_corridor30.TabIndex = 83
        Me.Ex_Architectural_corridor30.TabStop = False
        Me.Ex_Architectural_corridor30.Tag = "8"
        '
        'TabG_17
        '
        Me.TabG_17.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_17.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_17.FlatAppearance.BorderSize = 2
        Me.TabG_17.Image = CType(resources.GetObject("TabG_17.Image"), System.Drawing.Image)
        Me.TabG_17.Location = New System.Drawing.Point(647, 63)
        Me.TabG_17.Name = "TabG_17"
        Me.TabG_17.Size = New System.Drawing.Size(66, 30)
        Me.TabG_17.TabIndex = 11
        Me.TabG_17.Tag = "17"
        Me.TabG_17.UseVisualStyleBackColor = True
        '
        'Tab_Page11
        '
        Me.Tab_Page11.Controls.Add(Me.TabPage24)
        Me.Tab_Page11.Controls.Add(Me.TabPage4)
        Me.Tab_Page11.Controls.Add(Me.TabPage13)
        Me.Tab_Page11.Controls.Add(Me.TabPage28)
        Me.Tab_Page11.Controls.Add(Me.TabPage29)
        Me.Tab_Page11.Controls.Add(Me.TabPage34)
        Me.Tab_Page11.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page11.Name = "Tab_Page11"
        Me.Tab_Page11.Padding = New System.Drawing.Point(5, 3)
        Me.Tab_Page11.SelectedIndex = 0
        Me.Tab_Page11.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page11.TabIndex = 80
        Me.Tab_Page11.TabStop = False
        Me.Tab_Page11.Tag = "11"
        '
        'TabPage24
        '
        Me.TabPage24.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage24.Controls.Add(Me.Ex_Glazed21)
        Me.TabPage24.Controls.Add(Me.Label13)
        Me.TabPage24.Controls.Add(Me.Ex_Glazed12)
        Me.TabPage24.Controls.Add(Me.Label12)
        Me.TabPage24.Controls.Add(Me.Label157)
        Me.TabPage24.Controls.Add(Me.Ex_Glazed15)
        Me.TabPage24.Controls.Add(Me.Label55)
        Me.TabPage24.Controls.Add(Me.Ex_Glazed24)
        Me.TabPage24.Controls.Add(Me.Label54)
        Me.TabPage24.Controls.Add(Me.Ex_Glazed30)
        Me.TabPage24.Controls.Add(Me.Label53)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(285, 349)
        Me.TabPage24.TabIndex = 1
        Me.TabPage24.Text = "KETS"
        Me.TabPage24.ToolTipText = "Power/Communications - Square Profile"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'Ex_Glazed21
        '
        Me.Ex_Glazed21.Location = New System.Drawing.Point(18, 119)
        Me.Ex_Glazed21.Name = "Ex_Glazed21"
        Me.Ex_Glazed21.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Glazed21.TabIndex = 71
        Me.Ex_Glazed21.TabStop = False
        Me.Ex_Glazed21.Tag = "5"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(56, 185)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 13)
        Me.Label13.TabIndex = 72
        Me.Label13.Text = "21""  H"
        '
        'Ex_Glazed12
        '
        Me.Ex_Glazed12.Location = New System.Drawing.Point(18, 50)
        Me.Ex_Glazed12.Name = "Ex_Glazed12"
        Me.Ex_Glazed12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Glazed12.TabIndex = 69
        Me.Ex_Glazed12.TabStop = False
        Me.Ex_Glazed12.Tag = "2"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(56, 90)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 70
        Me.Label12.Text = "12""  H"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Location = New System.Drawing.Point(80, 7)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(123, 13)
        Me.Label157.TabIndex = 68
        Me.Label157.Text = "Glazed Elements (KETS)"
        '
        'Ex_Glazed15
        '
        Me.Ex_Glazed15.Location = New System.Drawing.Point(149, 50)
        Me.Ex_Glazed15.Name = "Ex_Glazed15"
        Me.Ex_Glazed15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed15.TabIndex = 54
        Me.Ex_Glazed15.TabStop = False
        Me.Ex_Glazed15.Tag = "3"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Location = New System.Drawing.Point(187, 95)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(38, 13)
        Me.Label55.TabIndex = 55
        Me.Label55.Text = "15""  H"
        '
        'Ex_Glazed24
        '
        Me.Ex_Glazed24.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Glazed24.Name = "Ex_Glazed24"
        Me.Ex_Glazed24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Glazed24.TabIndex = 56
        Me.Ex_Glazed24.TabStop = False
        Me.Ex_Glazed24.Tag = "6"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Location = New System.Drawing.Point(187, 195)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(38, 13)
        Me.Label54.TabIndex = 57
        Me.Label54.Text = "24""  H"
        '
        'Ex_Glazed30
        '
        Me.Ex_Glazed30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_Glazed30.Name = "Ex_Glazed30"
        Me.Ex_Glazed30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed30.TabIndex = 58
        Me.Ex_Glazed30.TabStop = False
        Me.Ex_Glazed30.Tag = "8"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(56, 311)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(38, 13)
        Me.Label53.TabIndex = 59
        Me.Label53.Text = "30""  H"
        '
        'TabPage4
        '
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.Ex_GlazedSymmetric21)
        Me.TabPage4.Controls.Add(Me.Label120)
        Me.TabPage4.Controls.Add(Me.Ex_GlazedSymmetric12)
        Me.TabPage4.Controls.Add(Me.Label119)
        Me.TabPage4.Controls.Add(Me.Label156)
        Me.TabPage4.Controls.Add(Me.Ex_GlazedSymmetric15)
        Me.TabPage4.Controls.Add(Me.Label56)
        Me.TabPage4.Controls.Add(Me.Label154)
        Me.TabPage4.Controls.Add(Me.Ex_GlazedSymmetric30)
        Me.TabPage4.Controls.Add(Me.Ex_GlazedSymmetric24)
        Me.TabPage4.Controls.Add(Me.Label153)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(285, 349)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "KETW"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Ex_GlazedSymmetric21
        '
        Me.Ex_GlazedSymmetric21.Location = New System.Drawing.Point(18, 119)
        Me.Ex_GlazedSymmetric21.Name = "Ex_GlazedSymmetric21"
        Me.Ex_GlazedSymmetric21.Size = New System.Drawing.Size(115, 63)
        Me.Ex_GlazedSymmetric21.TabIndex = 70
        Me.Ex_GlazedSymmetric21.TabStop = False
        Me.Ex_GlazedSymmetric21.Tag = "5"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Location = New System.Drawing.Point(56, 185)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(38, 13)
        Me.Label120.TabIndex = 71
        Me.Label120.Text = "21""  H"
        '
        'Ex_GlazedSymmetric12
        '
        Me.Ex_GlazedSymmetric12.Location = New System.Drawing.Point(18, 50)
        Me.Ex_GlazedSymmetric12.Name = "Ex_GlazedSymmetric12"
        Me.Ex_GlazedSymmetric12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_GlazedSymmetric12.TabIndex = 68
        Me.Ex_GlazedSymmetric12.TabStop = False
        Me.Ex_GlazedSymmetric12.Tag = "2"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Location = New System.Drawing.Point(56, 90)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(38, 13)
        Me.Label119.TabIndex = 69
        Me.Label119.Text = "12""  H"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Location = New System.Drawing.Point(52, 7)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(178, 13)
        Me.Label156.TabIndex = 67
        Me.Label156.Text = "Symmetric Glazed Elements (KETW)"
        '
        'Ex_GlazedSymmetric15
        '
        Me.Ex_GlazedSymmetric15.Location = New System.Drawing.Point(149, 50)
        Me.Ex_GlazedSymmetric15.Name = "Ex_GlazedSymmetric15"
        Me.Ex_GlazedSymmetric15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_GlazedSymmetric15.TabIndex = 60
        Me.Ex_GlazedSymmetric15.TabStop = False
        Me.Ex_GlazedSymmetric15.Tag = "3"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Location = New System.Drawing.Point(56, 311)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(38, 13)
        Me.Label56.TabIndex = 65
        Me.Label56.Text = "30""  H"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Location = New System.Drawing.Point(187, 95)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(38, 13)
        Me.Label154.TabIndex = 61
        Me.Label154.Text = "15""  H"
        '
        'Ex_GlazedSymmetric30
        '
        Me.Ex_GlazedSymmetric30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_GlazedSymmetric30.Name = "Ex_GlazedSymmetric30"
        Me.Ex_GlazedSymmetric30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_GlazedSymmetric30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_GlazedSymmetric30.TabIndex = 64
        Me.Ex_GlazedSymmetric30.TabStop = False
        Me.Ex_GlazedSymmetric30.Tag = "8"
        '
        'Ex_GlazedSymmetric24
        '
        Me.Ex_GlazedSymmetric24.Location = New System.Drawing.Point(149, 119)
        Me.Ex_GlazedSymmetric24.Name = "Ex_GlazedSymmetric24"
        Me.Ex_GlazedSymmetric24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_GlazedSymmetric24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_GlazedSymmetric24.TabIndex = 62
        Me.Ex_GlazedSymmetric24.TabStop = False
        Me.Ex_GlazedSymmetric24.Tag = "6"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Location = New System.Drawing.Point(187, 195)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(38, 13)
        Me.Label153.TabIndex = 63
        Me.Label153.Text = "24""  H"
        '
        'TabPage13
        '
        Me.TabPage13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage13.Controls.Add(Me.Ex_GlazedCorridor21)
        Me.TabPage13.Controls.Add(Me.Label118)
        Me.TabPage13.Controls.Add(Me.Ex_GlazedCorridor12)
        Me.TabPage13.Controls.Add(Me.Label117)
        Me.TabPage13.Controls.Add(Me.Ex_GlazedCorridor15)
        Me.TabPage13.Controls.Add(Me.Label168)
        Me.TabPage13.Controls.Add(Me.Ex_GlazedCorridor30)
        Me.TabPage13.Controls.Add(Me.Label164)
        Me.TabPage13.Controls.Add(Me.Label169)
        Me.TabPage13.Controls.Add(Me.Ex_GlazedCorridor24)
        Me.TabPage13.Controls.Add(Me.Label170)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(285, 349)
        Me.TabPage13.TabIndex = 3
        Me.TabPage13.Text = "KETCW"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Ex_GlazedCorridor21
        '
        Me.Ex_GlazedCorridor21.Location = New System.Drawing.Point(18, 119)
        Me.Ex_GlazedCorridor21.Name = "Ex_GlazedCorridor21"
        Me.Ex_GlazedCorridor21.Size = New System.Drawing.Size(115, 63)
        Me.Ex_GlazedCorridor21.TabIndex = 99
        Me.Ex_GlazedCorridor21.TabStop = False
        Me.Ex_GlazedCorridor21.Tag = "5"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Location = New System.Drawing.Point(56, 185)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(38, 13)
        Me.Label118.TabIndex = 100
        Me.Label118.Text = "21""  H"
        '
        'Ex_GlazedCorridor12
        '
        Me.Ex_GlazedCorridor12.Location = New System.Drawing.Point(18, 50)
        Me.Ex_GlazedCorridor12.Name = "Ex_GlazedCorridor12"
        Me.Ex_GlazedCorridor12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_GlazedCorridor12.TabIndex = 97
        Me.Ex_GlazedCorridor12.TabStop = False
        Me.Ex_GlazedCorridor12.Tag = "2"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Location = New System.Drawing.Point(56, 90)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(38, 13)
        Me.Label117.TabIndex = 98
        Me.Label117.Text = "12""  H"
        '
        'Ex_GlazedCorridor15
        '
        Me.Ex_GlazedCorridor15.Location = New System.Drawing.Point(149, 50)
        Me.Ex_GlazedCorridor15.Name = "Ex_GlazedCorridor15"
        Me.Ex_GlazedCorridor15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_GlazedCorridor15.TabIndex = 84
        Me.Ex_GlazedCorridor15.TabStop = False
        Me.Ex_GlazedCorridor15.Tag = "3"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Location = New System.Drawing.Point(56, 311)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(38, 13)
        Me.Label168.TabIndex = 89
        Me.Label168.Text = "30""  H"
        '
        'Ex_GlazedCorridor30
        '
        Me.Ex_GlazedCorridor30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_GlazedCorridor30.Name = "Ex_GlazedCorridor30"
        Me.Ex_GlazedCorridor30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_GlazedCorridor30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_GlazedCorridor30.TabIndex = 88
        Me.Ex_GlazedCorridor30.TabStop = False
        Me.Ex_GlazedCorridor30.Tag = "8"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Location = New System.Drawing.Point(26, 7)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(230, 13)
        Me.Label164.TabIndex = 96
        Me.Label164.Text = "Symmetric Glazed Elements - Corridor (KETCW)"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Location = New System.Drawing.Point(187, 195)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(38, 13)
        Me.Label169.TabIndex = 87
        Me.Label169.Text = "24""  H"
        '
        'Ex_GlazedCorridor24
        '
        Me.Ex_GlazedCorridor24.Location = New System.Drawing.Point(149, 119)
        Me.Ex_GlazedCorridor24.Name = "Ex_GlazedCorridor24"
        Me.Ex_GlazedCorridor24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_GlazedCorridor24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_GlazedCorridor24.TabIndex = 86
        Me.Ex_GlazedCorridor24.TabStop = False
        Me.Ex_GlazedCorridor24.Tag = "6"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Location = New System.Drawing.Point(187, 95)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(38, 13)
        Me.Label170.TabIndex = 85
        Me.Label170.Text = "15""  H"
        '
        'TabPage28
        '
        Me.TabPage28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage28.Controls.Add(Me.Ex_DoubleGlazed21)
        Me.TabPage28.Controls.Add(Me.Ex_DoubleGlazed12)
        Me.TabPage28.Controls.Add(Me.Label121)
        Me.TabPage28.Controls.Add(Me.Ex_DoubleGlazed15)
        Me.TabPage28.Controls.Add(Me.Ex_DoubleGlazed24)
        Me.TabPage28.Controls.Add(Me.Label16)
        Me.TabPage28.Controls.Add(Me.Label26)
        Me.TabPage28.Controls.Add(Me.Label48)
        Me.TabPage28.Controls.Add(Me.Ex_DoubleGlazed30)
        Me.TabPage28.Controls.Add(Me.Label94)
        Me.TabPage28.Controls.Add(Me.Label27)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Size = New System.Drawing.Size(285, 349)
        Me.TabPage28.TabIndex = 4
        Me.TabPage28.Text = "KETDS"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'Ex_DoubleGlazed21
        '
        Me.Ex_DoubleGlazed21.Location = New System.Drawing.Point(18, 119)
        Me.Ex_DoubleGlazed21.Name = "Ex_DoubleGlazed21"
        Me.Ex_DoubleGlazed21.Size = New System.Drawing.Size(115, 63)
        Me.Ex_DoubleGlazed21.TabIndex = 107
        Me.Ex_DoubleGlazed21.TabStop = False
        Me.Ex_DoubleGlazed21.Tag = "5"
        '
        'Ex_DoubleGlazed12
        '
        Me.Ex_DoubleGlazed12.Location = New System.Drawing.Point(18, 50)
        Me.Ex_DoubleGlazed12.Name = "Ex_DoubleGlazed12"
        Me.Ex_DoubleGlazed12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_DoubleGlazed12.TabIndex = 105
        Me.Ex_DoubleGlazed12.TabStop = False
        Me.Ex_DoubleGlazed12.Tag = "2"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Location = New System.Drawing.Point(56, 185)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(38, 13)
        Me.Label121.TabIndex = 108
        Me.Label121.Text = "21""  H"
        '
        'Ex_DoubleGlazed15
        '
        Me.Ex_DoubleGlazed15.Location = New System.Drawing.Point(149, 50)
        Me.Ex_DoubleGlazed15.Name = "Ex_DoubleGlazed15"
        Me.Ex_DoubleGlazed15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_DoubleGlazed15.TabIndex = 99
        Me.Ex_DoubleGlazed15.TabStop = False
        Me.Ex_DoubleGlazed15.Tag = "3"
        '
        'Ex_DoubleGlazed24
        '
        Me.Ex_DoubleGlazed24.Location = New System.Drawing.Point(149, 119)
        Me.Ex_DoubleGlazed24.Name = "Ex_DoubleGlazed24"
        Me.Ex_DoubleGlazed24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleGlazed24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_DoubleGlazed24.TabIndex = 101
        Me.Ex_DoubleGlazed24.TabStop = False
        Me.Ex_DoubleGlazed24.Tag = "6"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(56, 90)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 13)
        Me.Label16.TabIndex = 106
        Me.Label16.Text = "12""  H"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(56, 311)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(38, 13)
        Me.Label26.TabIndex = 104
        Me.Label26.Text = "30""  H"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Location = New System.Drawing.Point(57, 7)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(171, 13)
        Me.Label48.TabIndex = 98
        Me.Label48.Text = "Double Glazed Elements  (KETDS)"
        '
        'Ex_DoubleGlazed30
        '
        Me.Ex_DoubleGlazed30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_DoubleGlazed30.Name = "Ex_DoubleGlazed30"
        Me.Ex_DoubleGlazed30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_DoubleGlazed30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_DoubleGlazed30.TabIndex = 103
        Me.Ex_DoubleGlazed30.TabStop = False
        Me.Ex_DoubleGlazed30.Tag = "8"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Location = New System.Drawing.Point(187, 95)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(38, 13)
        Me.Label94.TabIndex = 100
        Me.Label94.Text = "15""  H"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(187, 195)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(38, 13)
        Me.Label27.TabIndex = 102
        Me.Label27.Text = "24""  H"
        '
        'TabPage29
        '
        Me.TabPage29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage29.Controls.Add(Me.Label123)
        Me.TabPage29.Controls.Add(Me.Label15)
        Me.TabPage29.Controls.Add(Me.Ex_DoubleGlazedSym21)
        Me.TabPage29.Controls.Add(Me.Ex_DoubleGlazedSym15)
        Me.TabPage29.Controls.Add(Me.Label122)
        Me.TabPage29.Controls.Add(Me.Label22)
        Me.TabPage29.Controls.Add(Me.Ex_DoubleGlazedSym12)
        Me.TabPage29.Controls.Add(Me.Ex_DoubleGlazedSym24)
        Me.TabPage29.Controls.Add(Me.Label21)
        Me.TabPage29.Controls.Add(Me.Label20)
        Me.TabPage29.Controls.Add(Me.Ex_DoubleGlazedSym30)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Size = New System.Drawing.Size(285, 349)
        Me.TabPage29.TabIndex = 5
        Me.TabPage29.Text = "KETDW"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Location = New System.Drawing.Point(56, 185)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(38, 13)
        Me.Label123.TabIndex = 116
        Me.Label123.Text = "21""  H"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(30, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(223, 13)
        Me.Label15.TabIndex = 112
        Me.Label15.Text = "Symmetric Double Glazed Elements (KETDW)"
        '
        'Ex_DoubleGlazedSym21
        '
        Me.Ex_DoubleGlazedSym21.Location = New System.Drawing.Point(18, 119)
        Me.Ex_DoubleGlazedSym21.Name = "Ex_DoubleGlazedSym21"
        Me.Ex_DoubleGlazedSym21.Size = New System.Drawing.Size(115, 63)
        Me.Ex_DoubleGlazedSym21.TabIndex = 115
        Me.Ex_DoubleGlazedSym21.TabStop = False
        Me.Ex_DoubleGlazedSym21.Tag = "5"
        '
        'Ex_DoubleGlazedSym15
        '
        Me.Ex_DoubleGlazedSym15.Location = New System.Drawing.Point(149, 50)
        Me.Ex_DoubleGlazedSym15.Name = "Ex_DoubleGlazedSym15"
        Me.Ex_DoubleGlazedSym15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_DoubleGlazedSym15.TabIndex = 105
        Me.Ex_DoubleGlazedSym15.TabStop = False
        Me.Ex_DoubleGlazedSym15.Tag = "3"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Location = New System.Drawing.Point(56, 90)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(38, 13)
        Me.Label122.TabIndex = 114
        Me.Label122.Text = "12""  H"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(187, 95)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 13)
        Me.Label22.TabIndex = 106
        Me.Label22.Text = "15""  H"
        '
        'Ex_DoubleGlazedSym12
        '
        Me.Ex_DoubleGlazedSym12.Location = New System.Drawing.Point(18, 50)
        Me.Ex_DoubleGlazedSym12.Name = "Ex_DoubleGlazedSym12"
        Me.Ex_DoubleGlazedSym12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_DoubleGlazedSym12.TabIndex = 113
        Me.Ex_DoubleGlazedSym12.TabStop = False
        Me.Ex_DoubleGlazedSym12.Tag = "2"
        '
        'Ex_DoubleGlazedSym24
        '
        Me.Ex_DoubleGlazedSym24.Location = New System.Drawing.Point(149, 119)
        Me.Ex_DoubleGlazedSym24.Name = "Ex_DoubleGlazedSym24"
        Me.Ex_DoubleGlazedSym24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleGlazedSym24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_DoubleGlazedSym24.TabIndex = 107
        Me.Ex_DoubleGlazedSym24.TabStop = False
        Me.Ex_DoubleGlazedSym24.Tag = "6"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(187, 195)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(38, 13)
        Me.Label21.TabIndex = 108
        Me.Label21.Text = "24""  H"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(56, 311)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(38, 13)
        Me.Label20.TabIndex = 110
        Me.Label20.Text = "30""  H"
        '
        'Ex_DoubleGlazedSym30
        '
        Me.Ex_DoubleGlazedSym30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_DoubleGlazedSym30.Name = "Ex_DoubleGlazedSym30"
        Me.Ex_DoubleGlazedSym30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_DoubleGlazedSym30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_DoubleGlazedSym30.TabIndex = 109
        Me.Ex_DoubleGlazedSym30.TabStop = False
        Me.Ex_DoubleGlazedSym30.Tag = "8"
        '
        'TabPage34
        '
        Me.TabPage34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazedCorridor21)
        Me.TabPage34.Controls.Add(Me.Label222)
        Me.TabPage34.Controls.Add(Me.Label155)
        Me.TabPage34.Controls.Add(Me.Label165)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazedCorridor12)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazedCorridor30)
        Me.TabPage34.Controls.Add(Me.Label124)
        Me.TabPage34.Controls.Add(Me.Label166)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazedCorridor24)
        Me.TabPage34.Controls.Add(Me.Ex_DoubleGlazedCorridor15)
        Me.TabPage34.Controls.Add(Me.Label167)
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Size = New System.Drawing.Size(285, 349)
        Me.TabPage34.TabIndex = 6
        Me.TabPage34.Text = "KETDCW"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'Ex_DoubleGlazedCorridor21
        '
        Me.Ex_DoubleGlazedCorridor21.Location = New System.Drawing.Point(18, 119)
        Me.Ex_DoubleGlazedCorridor21.Name = "Ex_DoubleGlazedCorridor21"
        Me.Ex_DoubleGlazedCorridor21.Size = New System.Drawing.Size(115, 63)
        Me.Ex_DoubleGlazedCorridor21.TabIndex = 102
        Me.Ex_DoubleGlazedCorridor21.TabStop = False
        Me.Ex_DoubleGlazedCorridor21.Tag = "5"
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.Transparent
        Me.Label222.Location = New System.Drawing.Point(48, 7)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(185, 33)
        Me.Label222.TabIndex = 99
        Me.Label222.Text = "Symmetric Double  Glazed Elements -         Corridor Width (KETDCW)"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Location = New System.Drawing.Point(56, 185)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(38, 13)
        Me.Label155.TabIndex = 103
        Me.Label155.Text = "21""  H"
        Me.Label155.UseWaitCursor = True
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Location = New System.Drawing.Point(56, 311)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(38, 13)
        Me.Label165.TabIndex = 95
        Me.Label165.Text = "30""  H"
        '
        'Ex_DoubleGlazedCorridor12
        '
        Me.Ex_DoubleGlazedCorridor12.Location = New System.Drawing.Point(18, 50)
        Me.Ex_DoubleGlazedCorridor12.Name = "Ex_DoubleGlazedCorridor12"
        Me.Ex_DoubleGlazedCorridor12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_DoubleGlazedCorridor12.TabIndex = 100
        Me.Ex_DoubleGlazedCorridor12.TabStop = False
        Me.Ex_DoubleGlazedCorridor12.Tag = "2"
        '
        'Ex_DoubleGlazedCorridor30
        '
        Me.Ex_DoubleGlazedCorridor30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_DoubleGlazedCorridor30.Name = "Ex_DoubleGlazedCorridor30"
        Me.Ex_DoubleGlazedCorridor30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_DoubleGlazedCorridor30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_DoubleGlazedCorridor30.TabIndex = 94
        Me.Ex_DoubleGlazedCorridor30.TabStop = False
        Me.Ex_DoubleGlazedCorridor30.Tag = "8"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Location = New System.Drawing.Point(56, 90)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(38, 13)
        Me.Label124.TabIndex = 101
        Me.Label124.Text = "12""  H"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Location = New System.Drawing.Point(187, 195)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(38, 13)
        Me.Label166.TabIndex = 93
        Me.Label166.Text = "24""  H"
        '
        'Ex_DoubleGlazedCorridor24
        '
        Me.Ex_DoubleGlazedCorridor24.Location = New System.Drawing.Point(149, 119)
        Me.Ex_DoubleGlazedCorridor24.Name = "Ex_DoubleGlazedCorridor24"
        Me.Ex_DoubleGlazedCorridor24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleGlazedCorridor24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_DoubleGlazedCorridor24.TabIndex = 92
        Me.Ex_DoubleGlazedCorridor24.TabStop = False
        Me.Ex_DoubleGlazedCorridor24.Tag = "6"
        '
        'Ex_DoubleGlazedCorridor15
        '
        Me.Ex_DoubleGlazedCorridor15.Location = New System.Drawing.Point(149, 50)
        Me.Ex_DoubleGlazedCorridor15.Name = "Ex_DoubleGlazedCorridor15"
        Me.Ex_DoubleGlazedCorridor15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_DoubleGlazedCorridor15.TabIndex = 90
        Me.Ex_DoubleGlazedCorridor15.TabStop = False
        Me.Ex_DoubleGlazedCorridor15.Tag = "3"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Location = New System.Drawing.Point(187, 95)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(38, 13)
        Me.Label167.TabIndex = 91
        Me.Label167.Text = "15""  H"
        '
        'Tab_Page15
        '
        Me.Tab_Page15.Controls.Add(Me.TabPage12)
        Me.Tab_Page15.Controls.Add(Me.TabPage10)
        Me.Tab_Page15.Controls.Add(Me.TabPage19)
        Me.Tab_Page15.Controls.Add(Me.TabPage8)
        Me.Tab_Page15.Controls.Add(Me.TabPage22)
        Me.Tab_Page15.Controls.Add(Me.TabPage38)
        Me.Tab_Page15.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page15.Name = "Tab_Page15"
        Me.Tab_Page15.Padding = New System.Drawing.Point(7, 3)
        Me.Tab_Page15.SelectedIndex = 0
        Me.Tab_Page15.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page15.TabIndex = 85
        Me.Tab_Page15.TabStop = False
        Me.Tab_Page15.Tag = "15"
        '
        'TabPage12
        '
        Me.TabPage12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage12.Controls.Add(Me.Label206)
        Me.TabPage12.Controls.Add(Me.Label209)
        Me.TabPage12.Controls.Add(Me.Ex_Baseboard4)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(285, 349)
        Me.TabPage12.TabIndex = 2
        Me.TabPage12.Text = "KEBM"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.BackColor = System.Drawing.Color.Transparent
        Me.Label206.Location = New System.Drawing.Point(20, 7)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(243, 13)
        Me.Label206.TabIndex = 104
        Me.Label206.Text = "Baseboard Element, Metal, Corridor Width (KEBM)"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.BackColor = System.Drawing.Color.Transparent
        Me.Label209.Location = New System.Drawing.Point(61, 52)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(29, 13)
        Me.Label209.TabIndex = 99
        Me.Label209.Text = "5"" H"
        '
        'Ex_Baseboard4
        '
        Me.Ex_Baseboard4.Image = CType(resources.GetObject("Ex_Baseboard4.Image"), System.Drawing.Image)
        Me.Ex_Baseboard4.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Baseboard4.Name = "Ex_Baseboard4"
        Me.Ex_Baseboard4.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Baseboard4.TabIndex = 98
        Me.Ex_Baseboard4.TabStop = False
        Me.Ex_Baseboard4.Tag = "13"
        '
        'TabPage10
        '
        Me.TabPage10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage10.Controls.Add(Me.Label269)
        Me.TabPage10.Controls.Add(Me.Ex_Baseboard5)
        Me.TabPage10.Controls.Add(Me.Label208)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(285, 349)
        Me.TabPage10.TabIndex = 4
        Me.TabPage10.Text = "KEBF"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.BackColor = System.Drawing.Color.Transparent
        Me.Label269.Location = New System.Drawing.Point(20, 7)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(243, 13)
        Me.Label269.TabIndex = 105
        Me.Label269.Text = "Baseboard Element, Fabric, Corridor Width (KEBF)"
        '
        'Ex_Baseboard5
        '
        Me.Ex_Baseboard5.Image = CType(resources.GetObject("Ex_Baseboard5.Image"), System.Drawing.Image)
        Me.Ex_Baseboard5.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Baseboard5.Name = "Ex_Baseboard5"
        Me.Ex_Baseboard5.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Baseboard5.TabIndex = 100
        Me.Ex_Baseboard5.TabStop = False
        Me.Ex_Baseboard5.Tag = "13"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.Location = New System.Drawing.Point(61, 52)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(29, 13)
        Me.Label208.TabIndex = 101
        Me.Label208.Text = "5"" H"
        '
        'TabPage19
        '
        Me.TabPage19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage19.Controls.Add(Me.Label273)
        Me.TabPage19.Controls.Add(Me.Ex_Baseboard6)
        Me.TabPage19.Controls.Add(Me.Label207)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(285, 349)
        Me.TabPage19.TabIndex = 5
        Me.TabPage19.Text = "KEBW"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.BackColor = System.Drawing.Color.Transparent
        Me.Label273.Location = New System.Drawing.Point(20, 7)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(248, 13)
        Me.Label273.TabIndex = 106
        Me.Label273.Text = "Baseboard Element, Wood, Corridor Width (KEBW)"
        '
        'Ex_Baseboard6
        '
        Me.Ex_Baseboard6.Image = CType(resources.GetObject("Ex_Baseboard6.Image"), System.Drawing.Image)
        Me.Ex_Baseboard6.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Baseboard6.Name = "Ex_Baseboard6"
        Me.Ex_Baseboard6.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Baseboard6.TabIndex = 102
        Me.Ex_Baseboard6.TabStop = False
        Me.Ex_Baseboard6.Tag = "13"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.BackColor = System.Drawing.Color.Transparent
        Me.Label207.Location = New System.Drawing.Point(61, 52)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(29, 13)
        Me.Label207.TabIndex = 103
        Me.Label207.Text = "5"" H"
        '
        'TabPage8
        '
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8.Controls.Add(Me.Label205)
        Me.TabPage8.Controls.Add(Me.Ex_Baseboard1)
        Me.TabPage8.Controls.Add(Me.Label173)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(285, 349)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "KEBMS"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.BackColor = System.Drawing.Color.Transparent
        Me.Label205.Location = New System.Drawing.Point(10, 7)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(262, 13)
        Me.Label205.TabIndex = 97
        Me.Label205.Text = "Baseboard Elements, Metal, Standard Width (KEBMS)"
        '
        'Ex_Baseboard1
        '
        Me.Ex_Baseboard1.Image = CType(resources.GetObject("Ex_Baseboard1.Image"), System.Drawing.Image)
        Me.Ex_Baseboard1.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Baseboard1.Name = "Ex_Baseboard1"
        Me.Ex_Baseboard1.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Baseboard1.TabIndex = 90
        Me.Ex_Baseboard1.TabStop = False
        Me.Ex_Baseboard1.Tag = "13"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Location = New System.Drawing.Point(62, 52)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(27, 13)
        Me.Label173.TabIndex = 91
        Me.Label173.Text = "5"" h"
        '
        'TabPage22
        '
        Me.TabPage22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage22.Controls.Add(Me.Label274)
        Me.TabPage22.Controls.Add(Me.Ex_Baseboard2)
        Me.TabPage22.Controls.Add(Me.Label174)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(285, 349)
        Me.TabPage22.TabIndex = 6
        Me.TabPage22.Text = "KEBFS"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.BackColor = System.Drawing.Color.Transparent
        Me.Label274.Location = New System.Drawing.Point(10, 7)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(262, 13)
        Me.Label274.TabIndex = 98
        Me.Label274.Text = "Baseboard Elements, Fabric, Standard Width (KEBFS)"
        '
        'Ex_Baseboard2
        '
        Me.Ex_Baseboard2.Image = CType(resources.GetObject("Ex_Baseboard2.Image"), System.Drawing.Image)
        Me.Ex_Baseboard2.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Baseboard2.Name = "Ex_Baseboard2"
        Me.Ex_Baseboard2.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Baseboard2.TabIndex = 93
        Me.Ex_Baseboard2.TabStop = False
        Me.Ex_Baseboard2.Tag = "13"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Location = New System.Drawing.Point(61, 52)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(29, 13)
        Me.Label174.TabIndex = 94
        Me.Label174.Text = "5"" H"
        '
        'TabPage38
        '
        Me.TabPage38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage38.Controls.Add(Me.Label275)
        Me.TabPage38.Controls.Add(Me.Ex_Baseboard3)
        Me.TabPage38.Controls.Add(Me.Label175)
        Me.TabPage38.Location = New System.Drawing.Point(4, 22)
        Me.TabPage38.Name = "TabPage38"
        Me.TabPage38.Size = New System.Drawing.Size(285, 349)
        Me.TabPage38.TabIndex = 7
        Me.TabPage38.Text = "KEBWS"
        Me.TabPage38.UseVisualStyleBackColor = True
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.BackColor = System.Drawing.Color.Transparent
        Me.Label275.Location = New System.Drawing.Point(10, 7)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(267, 13)
        Me.Label275.TabIndex = 98
        Me.Label275.Text = "Baseboard Elements, Wood, Standard Width (KEBWS)"
        '
        'Ex_Baseboard3
        '
        Me.Ex_Baseboard3.Image = CType(resources.GetObject("Ex_Baseboard3.Image"), System.Drawing.Image)
        Me.Ex_Baseboard3.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Baseboard3.Name = "Ex_Baseboard3"
        Me.Ex_Baseboard3.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Baseboard3.TabIndex = 95
        Me.Ex_Baseboard3.TabStop = False
        Me.Ex_Baseboard3.Tag = "13"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Location = New System.Drawing.Point(61, 52)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(29, 13)
        Me.Label175.TabIndex = 96
        Me.Label175.Text = "5"" H"
        '
        'Tab_Page6
        '
        Me.Tab_Page6.Controls.Add(Me.KPO)
        Me.Tab_Page6.Controls.Add(Me.KPOB)
        Me.Tab_Page6.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page6.Name = "Tab_Page6"
        Me.Tab_Page6.Padding = New System.Drawing.Point(34, 3)
        Me.Tab_Page6.SelectedIndex = 0
        Me.Tab_Page6.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page6.TabIndex = 70
        Me.Tab_Page6.TabStop = False
        Me.Tab_Page6.Tag = "6"
        '
        'KPO
        '
        Me.KPO.AutoScroll = True
        Me.KPO.BackColor = System.Drawing.Color.White
        Me.KPO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KPO.Controls.Add(Me.Label278)
        Me.KPO.Controls.Add(Me.pnlAddOn)
        Me.KPO.Location = New System.Drawing.Point(4, 22)
        Me.KPO.Name = "KPO"
        Me.KPO.Padding = New System.Windows.Forms.Padding(3)
        Me.KPO.Size = New System.Drawing.Size(285, 349)
        Me.KPO.TabIndex = 0
        Me.KPO.Text = "KPOW, KPOF"
        Me.KPO.UseVisualStyleBackColor = True
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(105, 7)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(73, 13)
        Me.Label278.TabIndex = 35
        Me.Label278.Text = "Panel Add-On"
        '
        'pnlAddOn
        '
        Me.pnlAddOn.BackColor = System.Drawing.Color.Transparent
        Me.pnlAddOn.Controls.Add(Me.Label163)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber10)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_11)
        Me.pnlAddOn.Controls.Add(Me.Label49)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber11)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_10)
        Me.pnlAddOn.Controls.Add(Me.Label250)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber4)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_4)
        Me.pnlAddOn.Controls.Add(Me.Label10)
        Me.pnlAddOn.Controls.Add(Me.Label6)
        Me.pnlAddOn.Controls.Add(Me.Label5)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber3)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber5)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_5)
        Me.pnlAddOn.Controls.Add(Me.Label139)
        Me.pnlAddOn.Controls.Add(Me.Label140)
        Me.pnlAddOn.Controls.Add(Me.Label137)
        Me.pnlAddOn.Controls.Add(Me.Label138)
        Me.pnlAddOn.Controls.Add(Me.Label134)
        Me.pnlAddOn.Controls.Add(Me.Label133)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber1)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber0)
        Me.pnlAddOn.Controls.Add(Me.Label132)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_2)
    End Sub
End Class
