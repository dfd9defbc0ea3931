Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Label172
        '
        Me.Label172.Size = New System.Drawing.Size(41, 13)
        Me.Label172.TabIndex = 181
        Me.Label172.Text = "24""  H "
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Location = New System.Drawing.Point(178, 279)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(41, 13)
        Me.Label173.TabIndex = 180
        Me.Label173.Text = "37""  H "
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Location = New System.Drawing.Point(48, 279)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(41, 13)
        Me.Label174.TabIndex = 179
        Me.Label174.Text = "30""  H "
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Location = New System.Drawing.Point(86, 18)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(110, 13)
        Me.Label175.TabIndex = 174
        Me.Label175.Text = "Whiteboard (UNEMB)"
        '
        'Tab_Page10
        '
        Me.Tab_Page10.Controls.Add(Me.TabPage13)
        Me.Tab_Page10.Controls.Add(Me.TabPage5)
        Me.Tab_Page10.Location = New System.Drawing.Point(326, 61)
        Me.Tab_Page10.Name = "Tab_Page10"
        Me.Tab_Page10.Padding = New System.Drawing.Point(16, 3)
        Me.Tab_Page10.SelectedIndex = 0
        Me.Tab_Page10.Size = New System.Drawing.Size(290, 375)
        Me.Tab_Page10.TabIndex = 76
        Me.Tab_Page10.TabStop = False
        Me.Tab_Page10.Tag = "10"
        '
        'TabPage13
        '
        Me.TabPage13.AutoScroll = True
        Me.TabPage13.BackColor = System.Drawing.Color.White
        Me.TabPage13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage13.Controls.Add(Me.Label92)
        Me.TabPage13.Controls.Add(Me.lblAddOnSGNumber5)
        Me.TabPage13.Controls.Add(Me.lblAddOnSGNumber4)
        Me.TabPage13.Controls.Add(Me.lblAddOnSGNumber3)
        Me.TabPage13.Controls.Add(Me.lblAddOnSGNumber2)
        Me.TabPage13.Controls.Add(Me.lblAddOnSGNumber1)
        Me.TabPage13.Controls.Add(Me.lblAddOnSGNumber0)
        Me.TabPage13.Controls.Add(Me.Label58)
        Me.TabPage13.Controls.Add(Me.Label57)
        Me.TabPage13.Controls.Add(Me.Label48)
        Me.TabPage13.Controls.Add(Me.Label47)
        Me.TabPage13.Controls.Add(Me.Label81)
        Me.TabPage13.Controls.Add(Me.Label107)
        Me.TabPage13.Controls.Add(Me.Ex_AddOnWinSgl_5)
        Me.TabPage13.Controls.Add(Me.Ex_AddOnWinSgl_4)
        Me.TabPage13.Controls.Add(Me.Ex_AddOnWinSgl_3)
        Me.TabPage13.Controls.Add(Me.Ex_AddOnWinSgl_2)
        Me.TabPage13.Controls.Add(Me.Ex_AddOnWinSgl_1)
        Me.TabPage13.Controls.Add(Me.Ex_AddOnWinSgl_0)
        Me.TabPage13.Controls.Add(Me.Label116)
        Me.TabPage13.Controls.Add(Me.lblAddonSep2)
        Me.TabPage13.Controls.Add(Me.lblAddOnSep1)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(282, 349)
        Me.TabPage13.TabIndex = 0
        Me.TabPage13.Text = "Add - On Single Glazed "
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(33, 13)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(217, 13)
        Me.Label92.TabIndex = 76
        Me.Label92.Text = "Add-On Window - Single Glazed (UNPWSN)"
        '
        'lblAddOnSGNumber5
        '
        Me.lblAddOnSGNumber5.AutoSize = True
        Me.lblAddOnSGNumber5.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnSGNumber5.Location = New System.Drawing.Point(220, 298)
        Me.lblAddOnSGNumber5.Name = "lblAddOnSGNumber5"
        Me.lblAddOnSGNumber5.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnSGNumber5.TabIndex = 52
        Me.lblAddOnSGNumber5.Tag = "5"
        Me.lblAddOnSGNumber5.Text = "0"
        '
        'lblAddOnSGNumber4
        '
        Me.lblAddOnSGNumber4.AutoSize = True
        Me.lblAddOnSGNumber4.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnSGNumber4.Location = New System.Drawing.Point(220, 237)
        Me.lblAddOnSGNumber4.Name = "lblAddOnSGNumber4"
        Me.lblAddOnSGNumber4.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnSGNumber4.TabIndex = 51
        Me.lblAddOnSGNumber4.Tag = "4"
        Me.lblAddOnSGNumber4.Text = "0"
        '
        'lblAddOnSGNumber3
        '
        Me.lblAddOnSGNumber3.AutoSize = True
        Me.lblAddOnSGNumber3.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnSGNumber3.Location = New System.Drawing.Point(220, 184)
        Me.lblAddOnSGNumber3.Name = "lblAddOnSGNumber3"
        Me.lblAddOnSGNumber3.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnSGNumber3.TabIndex = 50
        Me.lblAddOnSGNumber3.Tag = "3"
        Me.lblAddOnSGNumber3.Text = "0"
        '
        'lblAddOnSGNumber2
        '
        Me.lblAddOnSGNumber2.AutoSize = True
        Me.lblAddOnSGNumber2.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnSGNumber2.Location = New System.Drawing.Point(220, 136)
        Me.lblAddOnSGNumber2.Name = "lblAddOnSGNumber2"
        Me.lblAddOnSGNumber2.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnSGNumber2.TabIndex = 49
        Me.lblAddOnSGNumber2.Tag = "2"
        Me.lblAddOnSGNumber2.Text = "0"
        '
        'lblAddOnSGNumber1
        '
        Me.lblAddOnSGNumber1.AutoSize = True
        Me.lblAddOnSGNumber1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnSGNumber1.Location = New System.Drawing.Point(220, 92)
        Me.lblAddOnSGNumber1.Name = "lblAddOnSGNumber1"
        Me.lblAddOnSGNumber1.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnSGNumber1.TabIndex = 48
        Me.lblAddOnSGNumber1.Tag = "1"
        Me.lblAddOnSGNumber1.Text = "0"
        '
        'lblAddOnSGNumber0
        '
        Me.lblAddOnSGNumber0.AutoSize = True
        Me.lblAddOnSGNumber0.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnSGNumber0.Location = New System.Drawing.Point(220, 51)
        Me.lblAddOnSGNumber0.Name = "lblAddOnSGNumber0"
        Me.lblAddOnSGNumber0.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnSGNumber0.TabIndex = 47
        Me.lblAddOnSGNumber0.Tag = "0"
        Me.lblAddOnSGNumber0.Text = "0"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(30, 298)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(35, 13)
        Me.Label58.TabIndex = 46
        Me.Label58.Text = "37"" H"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(30, 237)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(35, 13)
        Me.Label57.TabIndex = 45
        Me.Label57.Text = "24"" H"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(30, 184)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(35, 13)
        Me.Label48.TabIndex = 44
        Me.Label48.Text = "22"" H"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(30, 136)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(35, 13)
        Me.Label47.TabIndex = 43
        Me.Label47.Text = "15"" H"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(30, 92)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(35, 13)
        Me.Label81.TabIndex = 42
        Me.Label81.Text = "13"" H"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(30, 51)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(29, 13)
        Me.Label107.TabIndex = 41
        Me.Label107.Text = "9"" H"
        '
        'Ex_AddOnWinSgl_5
        '
        Me.Ex_AddOnWinSgl_5.Image = CType(resources.GetObject("Ex_AddOnWinSgl_5.Image"), System.Drawing.Image)
        Me.Ex_AddOnWinSgl_5.Location = New System.Drawing.Point(109, 278)
        Me.Ex_AddOnWinSgl_5.Name = "Ex_AddOnWinSgl_5"
        Me.Ex_AddOnWinSgl_5.Size = New System.Drawing.Size(61, 52)
        Me.Ex_AddOnWinSgl_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddOnWinSgl_5.TabIndex = 40
        Me.Ex_AddOnWinSgl_5.TabStop = False
        Me.Ex_AddOnWinSgl_5.Tag = "5"
        '
        'Ex_AddOnWinSgl_4
        '
        Me.Ex_AddOnWinSgl_4.Image = CType(resources.GetObject("Ex_AddOnWinSgl_4.Image"), System.Drawing.Image)
        Me.Ex_AddOnWinSgl_4.Location = New System.Drawing.Point(109, 224)
        Me.Ex_AddOnWinSgl_4.Name = "Ex_AddOnWinSgl_4"
        Me.Ex_AddOnWinSgl_4.Size = New System.Drawing.Size(61, 39)
        Me.Ex_AddOnWinSgl_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddOnWinSgl_4.TabIndex = 39
        Me.Ex_AddOnWinSgl_4.TabStop = False
        Me.Ex_AddOnWinSgl_4.Tag = "4"
        '
        'Ex_AddOnWinSgl_3
        '
        Me.Ex_AddOnWinSgl_3.Image = CType(resources.GetObject("Ex_AddOnWinSgl_3.Image"), System.Drawing.Image)
        Me.Ex_AddOnWinSgl_3.Location = New System.Drawing.Point(109, 172)
        Me.Ex_AddOnWinSgl_3.Name = "Ex_AddOnWinSgl_3"
        Me.Ex_AddOnWinSgl_3.Size = New System.Drawing.Size(61, 37)
        Me.Ex_AddOnWinSgl_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddOnWinSgl_3.TabIndex = 38
        Me.Ex_AddOnWinSgl_3.TabStop = False
        Me.Ex_AddOnWinSgl_3.Tag = "3"
        '
        'Ex_AddOnWinSgl_2
        '
        Me.Ex_AddOnWinSgl_2.Image = CType(resources.GetObject("Ex_AddOnWinSgl_2.Image"), System.Drawing.Image)
        Me.Ex_AddOnWinSgl_2.Location = New System.Drawing.Point(109, 127)
        Me.Ex_AddOnWinSgl_2.Name = "Ex_AddOnWinSgl_2"
        Me.Ex_AddOnWinSgl_2.Size = New System.Drawing.Size(61, 30)
        Me.Ex_AddOnWinSgl_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddOnWinSgl_2.TabIndex = 37
        Me.Ex_AddOnWinSgl_2.TabStop = False
        Me.Ex_AddOnWinSgl_2.Tag = "2"
        '
        'Ex_AddOnWinSgl_1
        '
        Me.Ex_AddOnWinSgl_1.Image = CType(resources.GetObject("Ex_AddOnWinSgl_1.Image"), System.Drawing.Image)
        Me.Ex_AddOnWinSgl_1.Location = New System.Drawing.Point(109, 84)
        Me.Ex_AddOnWinSgl_1.Name = "Ex_AddOnWinSgl_1"
        Me.Ex_AddOnWinSgl_1.Size = New System.Drawing.Size(61, 28)
        Me.Ex_AddOnWinSgl_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddOnWinSgl_1.TabIndex = 36
        Me.Ex_AddOnWinSgl_1.TabStop = False
        Me.Ex_AddOnWinSgl_1.Tag = "1"
        '
        'Ex_AddOnWinSgl_0
        '
        Me.Ex_AddOnWinSgl_0.Image = CType(resources.GetObject("Ex_AddOnWinSgl_0.Image"), System.Drawing.Image)
        Me.Ex_AddOnWinSgl_0.Location = New System.Drawing.Point(109, 45)
        Me.Ex_AddOnWinSgl_0.Name = "Ex_AddOnWinSgl_0"
        Me.Ex_AddOnWinSgl_0.Size = New System.Drawing.Size(61, 24)
        Me.Ex_AddOnWinSgl_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddOnWinSgl_0.TabIndex = 35
        Me.Ex_AddOnWinSgl_0.TabStop = False
        Me.Ex_AddOnWinSgl_0.Tag = "0"
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.DimGray
        Me.Label116.Location = New System.Drawing.Point(16, 32)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(250, 1)
        Me.Label116.TabIndex = 34
        '
        'lblAddonSep2
        '
        Me.lblAddonSep2.BackColor = System.Drawing.Color.DimGray
        Me.lblAddonSep2.Location = New System.Drawing.Point(202, 32)
        Me.lblAddonSep2.Name = "lblAddonSep2"
        Me.lblAddonSep2.Size = New System.Drawing.Size(1, 302)
        Me.lblAddonSep2.TabIndex = 33
        '
        'lblAddOnSep1
        '
        Me.lblAddOnSep1.BackColor = System.Drawing.Color.DimGray
        Me.lblAddOnSep1.Location = New System.Drawing.Point(78, 32)
        Me.lblAddOnSep1.Name = "lblAddOnSep1"
        Me.lblAddOnSep1.Size = New System.Drawing.Size(1, 302)
        Me.lblAddOnSep1.TabIndex = 32
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.lblAddOnDGNumber5)
        Me.TabPage5.Controls.Add(Me.Label117)
        Me.TabPage5.Controls.Add(Me.lblAddOnDGNumber4)
        Me.TabPage5.Controls.Add(Me.lblAddOnDGNumber3)
        Me.TabPage5.Controls.Add(Me.lblAddOnDGNumber2)
        Me.TabPage5.Controls.Add(Me.lblAddOnDGNumber1)
        Me.TabPage5.Controls.Add(Me.lblAddOnDGNumber0)
        Me.TabPage5.Controls.Add(Me.Label119)
        Me.TabPage5.Controls.Add(Me.Label126)
        Me.TabPage5.Controls.Add(Me.Label128)
        Me.TabPage5.Controls.Add(Me.Label129)
        Me.TabPage5.Controls.Add(Me.Label130)
        Me.TabPage5.Controls.Add(Me.Label131)
        Me.TabPage5.Controls.Add(Me.Ex_AddOnWinDbl_5)
        Me.TabPage5.Controls.Add(Me.Ex_AddOnWinDbl_4)
        Me.TabPage5.Controls.Add(Me.Ex_AddOnWinDbl_3)
        Me.TabPage5.Controls.Add(Me.Ex_AddOnWinDbl_2)
        Me.TabPage5.Controls.Add(Me.Ex_AddOnWinDbl_1)
        Me.TabPage5.Controls.Add(Me.Ex_AddOnWinDbl_0)
        Me.TabPage5.Controls.Add(Me.Label132)
        Me.TabPage5.Controls.Add(Me.Label133)
        Me.TabPage5.Controls.Add(Me.Label134)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(282, 349)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "Add-On Double Glazed"
        '
        'lblAddOnDGNumber5
        '
        Me.lblAddOnDGNumber5.AutoSize = True
        Me.lblAddOnDGNumber5.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnDGNumber5.Location = New System.Drawing.Point(220, 298)
        Me.lblAddOnDGNumber5.Name = "lblAddOnDGNumber5"
        Me.lblAddOnDGNumber5.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnDGNumber5.TabIndex = 77
        Me.lblAddOnDGNumber5.Tag = "5"
        Me.lblAddOnDGNumber5.Text = "0"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(29, 13)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(225, 13)
        Me.Label117.TabIndex = 76
        Me.Label117.Text = "Add-ON Window - Double Glazed (UNPWDN)"
        '
        'lblAddOnDGNumber4
        '
        Me.lblAddOnDGNumber4.AutoSize = True
        Me.lblAddOnDGNumber4.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnDGNumber4.Location = New System.Drawing.Point(220, 237)
        Me.lblAddOnDGNumber4.Name = "lblAddOnDGNumber4"
        Me.lblAddOnDGNumber4.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnDGNumber4.TabIndex = 72
        Me.lblAddOnDGNumber4.Tag = "4"
        Me.lblAddOnDGNumber4.Text = "0"
        '
        'lblAddOnDGNumber3
        '
        Me.lblAddOnDGNumber3.AutoSize = True
        Me.lblAddOnDGNumber3.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnDGNumber3.Location = New System.Drawing.Point(220, 184)
        Me.lblAddOnDGNumber3.Name = "lblAddOnDGNumber3"
        Me.lblAddOnDGNumber3.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnDGNumber3.TabIndex = 71
        Me.lblAddOnDGNumber3.Tag = "3"
        Me.lblAddOnDGNumber3.Text = "0"
        '
        'lblAddOnDGNumber2
        '
        Me.lblAddOnDGNumber2.AutoSize = True
        Me.lblAddOnDGNumber2.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnDGNumber2.Location = New System.Drawing.Point(220, 136)
        Me.lblAddOnDGNumber2.Name = "lblAddOnDGNumber2"
        Me.lblAddOnDGNumber2.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnDGNumber2.TabIndex = 70
        Me.lblAddOnDGNumber2.Tag = "2"
        Me.lblAddOnDGNumber2.Text = "0"
        '
        'lblAddOnDGNumber1
        '
        Me.lblAddOnDGNumber1.AutoSize = True
        Me.lblAddOnDGNumber1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnDGNumber1.Location = New System.Drawing.Point(220, 92)
        Me.lblAddOnDGNumber1.Name = "lblAddOnDGNumber1"
        Me.lblAddOnDGNumber1.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnDGNumber1.TabIndex = 69
        Me.lblAddOnDGNumber1.Tag = "1"
        Me.lblAddOnDGNumber1.Text = "0"
        '
        'lblAddOnDGNumber0
        '
        Me.lblAddOnDGNumber0.AutoSize = True
        Me.lblAddOnDGNumber0.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnDGNumber0.Location = New System.Drawing.Point(220, 51)
        Me.lblAddOnDGNumber0.Name = "lblAddOnDGNumber0"
        Me.lblAddOnDGNumber0.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnDGNumber0.TabIndex = 68
        Me.lblAddOnDGNumber0.Tag = "0"
        Me.lblAddOnDGNumber0.Text = "0"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(30, 298)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(35, 13)
        Me.Label119.TabIndex = 67
        Me.Label119.Text = "37"" H"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(30, 237)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(35, 13)
        Me.Label126.TabIndex = 66
        Me.Label126.Text = "24"" H"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(30, 184)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(35, 13)
        Me.Label128.TabIndex = 65
        Me.Label128.Text = "22"" H"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(30, 136)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(35, 13)
        Me.Label129.TabIndex = 64
        Me.Label129.Text = "15"" H"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(30, 92)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(35, 13)
        Me.Label130.TabIndex = 63
        Me.Label130.Text = "13"" H"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(30, 51)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(29, 13)
        Me.Label131.TabIndex = 62
        Me.Label131.Text = "9"" H"
        '
        'Ex_AddOnWinDbl_5
        '
        Me.Ex_AddOnWinDbl_5.Image = CType(resources.GetObject("Ex_AddOnWinDbl_5.Image"), System.Drawing.Image)
        Me.Ex_AddOnWinDbl_5.Location = New System.Drawing.Point(109, 278)
        Me.Ex_AddOnWinDbl_5.Name = "Ex_AddOnWinDbl_5"
        Me.Ex_AddOnWinDbl_5.Size = New System.Drawing.Size(61, 52)
        Me.Ex_AddOnWinDbl_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddOnWinDbl_5.TabIndex = 61
        Me.Ex_AddOnWinDbl_5.TabStop = False
        Me.Ex_AddOnWinDbl_5.Tag = "5"
        '
        'Ex_AddOnWinDbl_4
        '
        Me.Ex_AddOnWinDbl_4.Image = CType(resources.GetObject("Ex_AddOnWinDbl_4.Image"), System.Drawing.Image)
        Me.Ex_AddOnWinDbl_4.Location = New System.Drawing.Point(109, 224)
        Me.Ex_AddOnWinDbl_4.Name = "Ex_AddOnWinDbl_4"
        Me.Ex_AddOnWinDbl_4.Size = New System.Drawing.Size(61, 39)
        Me.Ex_AddOnWinDbl_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddOnWinDbl_4.TabIndex = 60
        Me.Ex_AddOnWinDbl_4.TabStop = False
        Me.Ex_AddOnWinDbl_4.Tag = "4"
        '
        'Ex_AddOnWinDbl_3
        '
        Me.Ex_AddOnWinDbl_3.Image = CType(resources.GetObject("Ex_AddOnWinDbl_3.Image"), System.Drawing.Image)
        Me.Ex_AddOnWinDbl_3.Location = New System.Drawing.Point(109, 172)
        Me.Ex_AddOnWinDbl_3.Name = "Ex_AddOnWinDbl_3"
        Me.Ex_AddOnWinDbl_3.Size = New System.Drawing.Size(61, 37)
        Me.Ex_AddOnWinDbl_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddOnWinDbl_3.TabIndex = 59
        Me.Ex_AddOnWinDbl_3.TabStop = False
        Me.Ex_AddOnWinDbl_3.Tag = "3"
        '
        'Ex_AddOnWinDbl_2
        '
        Me.Ex_AddOnWinDbl_2.Image = CType(resources.GetObject("Ex_AddOnWinDbl_2.Image"), System.Drawing.Image)
        Me.Ex_AddOnWinDbl_2.Location = New System.Drawing.Point(109, 127)
        Me.Ex_AddOnWinDbl_2.Name = "Ex_AddOnWinDbl_2"
        Me.Ex_AddOnWinDbl_2.Size = New System.Drawing.Size(61, 30)
        Me.Ex_AddOnWinDbl_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddOnWinDbl_2.TabIndex = 58
        Me.Ex_AddOnWinDbl_2.TabStop = False
        Me.Ex_AddOnWinDbl_2.Tag = "2"
        '
        'Ex_AddOnWinDbl_1
        '
        Me.Ex_AddOnWinDbl_1.Image = CType(resources.GetObject("Ex_AddOnWinDbl_1.Image"), System.Drawing.Image)
        Me.Ex_AddOnWinDbl_1.Location = New System.Drawing.Point(109, 84)
        Me.Ex_AddOnWinDbl_1.Name = "Ex_AddOnWinDbl_1"
        Me.Ex_AddOnWinDbl_1.Size = New System.Drawing.Size(61, 28)
        Me.Ex_AddOnWinDbl_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddOnWinDbl_1.TabIndex = 57
        Me.Ex_AddOnWinDbl_1.TabStop = False
        Me.Ex_AddOnWinDbl_1.Tag = "1"
        '
        'Ex_AddOnWinDbl_0
        '
        Me.Ex_AddOnWinDbl_0.Image = CType(resources.GetObject("Ex_AddOnWinDbl_0.Image"), System.Drawing.Image)
        Me.Ex_AddOnWinDbl_0.Location = New System.Drawing.Point(109, 45)
        Me.Ex_AddOnWinDbl_0.Name = "Ex_AddOnWinDbl_0"
        Me.Ex_AddOnWinDbl_0.Size = New System.Drawing.Size(61, 24)
        Me.Ex_AddOnWinDbl_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddOnWinDbl_0.TabIndex = 56
        Me.Ex_AddOnWinDbl_0.TabStop = False
        Me.Ex_AddOnWinDbl_0.Tag = "0"
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.DimGray
        Me.Label132.Location = New System.Drawing.Point(16, 32)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(250, 1)
        Me.Label132.TabIndex = 55
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.DimGray
        Me.Label133.Location = New System.Drawing.Point(202, 32)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(1, 302)
        Me.Label133.TabIndex = 54
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.DimGray
        Me.Label134.Location = New System.Drawing.Point(78, 32)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(1, 302)
        Me.Label134.TabIndex = 53
        '
        'Tab_Page0
        '
        Me.Tab_Page0.Controls.Add(Me.TabPage2)
        Me.Tab_Page0.Controls.Add(Me.TabPage20)
        Me.Tab_Page0.Location = New System.Drawing.Point(326, 61)
        Me.Tab_Page0.Name = "Tab_Page0"
        Me.Tab_Page0.Padding = New System.Drawing.Point(45, 3)
        Me.Tab_Page0.SelectedIndex = 0
        Me.Tab_Page0.Size = New System.Drawing.Size(290, 375)
        Me.Tab_Page0.TabIndex = 89
        Me.Tab_Page0.TabStop = False
        Me.Tab_Page0.Tag = "0"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.Label125)
        Me.TabPage2.Controls.Add(Me.Label124)
        Me.TabPage2.Controls.Add(Me.Label123)
        Me.TabPage2.Controls.Add(Me.Label122)
        Me.TabPage2.Controls.Add(Me.Label110)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Ex_Solid9)
        Me.TabPage2.Controls.Add(Me.Ex_Solid8)
        Me.TabPage2.Controls.Add(Me.Ex_Solid7)
        Me.TabPage2.Controls.Add(Me.Ex_Solid6)
        Me.TabPage2.Controls.Add(Me.Ex_Solid5)
        Me.TabPage2.Controls.Add(Me.Ex_Solid4)
        Me.TabPage2.Controls.Add(Me.Ex_Solid3)
        Me.TabPage2.Controls.Add(Me.Ex_Solid2)
        Me.TabPage2.Controls.Add(Me.Ex_Solid1)
        Me.TabPage2.Controls.Add(Me.Ex_Solid0)
        Me.TabPage2.Controls.Add(Me.Label60)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(282, 349)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Solid"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Location = New System.Drawing.Point(51, 75)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(35, 13)
        Me.Label125.TabIndex = 149
        Me.Label125.Text = "6""  H "
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Location = New System.Drawing.Point(51, 118)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(35, 13)
        Me.Label124.TabIndex = 148
        Me.Label124.Text = "7""  H "
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Location = New System.Drawing.Point(48, 228)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(41, 13)
        Me.Label123.TabIndex = 147
        Me.Label123.Text = "13""  H "
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Location = New System.Drawing.Point(48, 295)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(41, 13)
        Me.Label122.TabIndex = 146
        Me.Label122.Text = "15""  H "
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Location = New System.Drawing.Point(48, 383)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(41, 13)
        Me.Label110.TabIndex = 145
        Me.Label110.Text = "22""  H "
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Location = New System.Drawing.Point(48, 477)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(41, 13)
        Me.Label36.TabIndex = 144
        Me.Label36.Text = "24""  H "
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Location = New System.Drawing.Point(178, 477)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(41, 13)
        Me.Label35.TabIndex = 143
        Me.Label35.Text = "37""  H "
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(178, 298)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 13)
        Me.Label34.TabIndex = 142
        Me.Label34.Text = "30""  H "
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(178, 141)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 13)
        Me.Label33.TabIndex = 141
        Me.Label33.Text = "28""  H "
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Location = New System.Drawing.Point(102, 18)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(77, 13)
        Me.Label60.TabIndex = 82
        Me.Label60.Text = "Solid (UNESD)"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(51, 167)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(35, 13)
        Me.Label42.TabIndex = 42
        Me.Label42.Text = "9""  H "
        '
        'TabPage20
        '
        Me.TabPage20.BackColor = System.Drawing.Color.White
        Me.TabPage20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage20.Controls.Add(Me.Label114)
        Me.TabPage20.Controls.Add(Me.Label159)
        Me.TabPage20.Controls.Add(Me.Label160)
        Me.TabPage20.Controls.Add(Me.Ex_FullHeightSolid1)
        Me.TabPage20.Controls.Add(Me.Ex_FullHeightSolid0)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(282, 349)
        Me.TabPage20.TabIndex = 2
        Me.TabPage20.Text = "Solid Full-Height"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Location = New System.Drawing.Point(77, 18)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(128, 13)
        Me.Label114.TabIndex = 164
        Me.Label114.Text = "Solid Full-Height (UNESF)"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Location = New System.Drawing.Point(178, 183)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(41, 13)
        Me.Label159.TabIndex = 163
        Me.Label159.Text = "41""  H "
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Location = New System.Drawing.Point(48, 164)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(41, 13)
        Me.Label160.TabIndex = 162
        Me.Label160.Text = "35""  H "
        '
        'Tab_Page5
        '
        Me.Tab_Page5.Controls.Add(Me.TabPage25)
        Me.Tab_Page5.Location = New System.Drawing.Point(326, 61)
        Me.Tab_Page5.Name = "Tab_Page5"
        Me.Tab_Page5.Padding = New System.Drawing.Point(109, 3)
        Me.Tab_Page5.SelectedIndex = 0
        Me.Tab_Page5.Size = New System.Drawing.Size(290, 375)
        Me.Tab_Page5.TabIndex = 91
        Me.Tab_Page5.TabStop = False
        Me.Tab_Page5.Tag = "5"
        '
        'TabPage25
        '
        Me.TabPage25.AutoScroll = True
        Me.TabPage25.BackColor = System.Drawing.Color.White
        Me.TabPage25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage25.Controls.Add(Me.Label30)
        Me.TabPage25.Controls.Add(Me.Label46)
        Me.TabPage25.Controls.Add(Me.Label53)
        Me.TabPage25.Controls.Add(Me.Label54)
        Me.TabPage25.Controls.Add(Me.Label55)
        Me.TabPage25.Controls.Add(Me.Label63)
        Me.TabPage25.Controls.Add(Me.Label75)
        Me.TabPage25.Controls.Add(Me.Label76)
        Me.TabPage25.Controls.Add(Me.Label84)
        Me.TabPage25.Controls.Add(Me.Ex_Metal9)
        Me.TabPage25.Controls.Add(Me.Ex_Metal8)
        Me.TabPage25.Controls.Add(Me.Ex_Metal7)
        Me.TabPage25.Controls.Add(Me.Ex_Metal6)
        Me.TabPage25.Controls.Add(Me.Ex_Metal5)
        Me.TabPage25.Controls.Add(Me.Ex_Metal4)
        Me.TabPage25.Controls.Add(Me.Ex_Metal3)
        Me.TabPage25.Controls.Add(Me.Ex_Metal2)
        Me.TabPage25.Controls.Add(Me.Ex_Metal1)
        Me.TabPage25.Controls.Add(Me.Ex_Metal0)
        Me.TabPage25.Controls.Add(Me.Label109)
        Me.TabPage25.Controls.Add(Me.Label12)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(282, 349)
        Me.TabPage25.TabIndex = 0
        Me.TabPage25.Text = "Metal Fascias"
        Me.TabPage25.ToolTipText = "Tackable Element"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(51, 75)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 13)
        Me.Label30.TabIndex = 169
        Me.Label30.Text = "6""  H "
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(51, 118)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(35, 13)
        Me.Label46.TabIndex = 168
        Me.Label46.Text = "7""  H "
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(48, 228)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(41, 13)
        Me.Label53.TabIndex = 167
        Me.Label53.Text = "13""  H "
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Location = New System.Drawing.Point(48, 295)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(41, 13)
        Me.Label54.TabIndex = 166
        Me.Label54.Text = "15""  H "
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Location = New System.Drawing.Point(48, 383)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(41, 13)
        Me.Label55.TabIndex = 165
        Me.Label55.Text = "22""  H "
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Location = New System.Drawing.Point(48, 477)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(41, 13)
        Me.Label63.TabIndex = 164
        Me.Label63.Text = "24""  H "
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Location = New System.Drawing.Point(178, 477)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(41, 13)
        Me.Label75.TabIndex = 163
        Me.Label75.Text = "37""  H "
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Location = New System.Drawing.Point(178, 298)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(41, 13)
        Me.Label76.TabIndex = 162
        Me.Label76.Text = "30""  H "
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Location = New System.Drawing.Point(178, 141)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(41, 13)
        Me.Label84.TabIndex = 161
        Me.Label84.Text = "28""  H "
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Location = New System.Drawing.Point(51, 167)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(35, 13)
        Me.Label109.TabIndex = 150
        Me.Label109.Text = "9""  H "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(84, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(113, 13)
        Me.Label12.TabIndex = 81
        Me.Label12.Text = "Metal Fasias (UNELM)"
        '
        'Tab_Page8
        '
        Me.Tab_Page8.Controls.Add(Me.TabPage14)
        Me.Tab_Page8.Controls.Add(Me.TabPage8)
        Me.Tab_Page8.Location = New System.Drawing.Point(326, 61)
        Me.Tab_Page8.Name = "Tab_Page8"
        Me.Tab_Page8.Padding = New System.Drawing.Point(14, 3)
        Me.Tab_Page8.SelectedIndex = 0
        Me.Tab_Page8.Size = New System.Drawing.Size(290, 375)
        Me.Tab_Page8.TabIndex = 86
        Me.Tab_Page8.TabStop = False
        Me.Tab_Page8.Tag = "8"
        '
        'TabPage14
        '
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage14.Controls.Add(Me.Label201)
        Me.TabPage14.Controls.Add(Me.Label202)
        Me.TabPage14.Controls.Add(Me.Label203)
        Me.TabPage14.Controls.Add(Me.Label204)
        Me.TabPage14.Controls.Add(Me.Label205)
        Me.TabPage14.Controls.Add(Me.Ex_MetalPowerL4)
        Me.TabPage14.Controls.Add(Me.Ex_MetalPowerL3)
        Me.TabPage14.Controls.Add(Me.Ex_MetalPowerL2)
        Me.TabPage14.Controls.Add(Me.Ex_MetalPowerL1)
        Me.TabPage14.Controls.Add(Me.Ex_MetalPowerL0)
        Me.TabPage14.Controls.Add(Me.Label206)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(282, 349)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "Metal - Power/Comm"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Location = New System.Drawing.Point(51, 78)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(35, 13)
        Me.Label201.TabIndex = 209
        Me.Label201.Text = "7""  H "
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.Location = New System.Drawing.Point(48, 177)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(41, 13)
        Me.Label202.TabIndex = 208
        Me.Label202.Text = "13""  H "
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        Me.Label203.Location = New System.Drawing.Point(48, 303)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(41, 13)
        Me.Label203.TabIndex = 207
        Me.Label203.Text = "22""  H "
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.Location = New System.Drawing.Point(178, 303)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(41, 13)
        Me.Label204.TabIndex = 206
        Me.Label204.Text = "37""  H "
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.BackColor = System.Drawing.Color.Transparent
        Me.Label205.Location = New System.Drawing.Point(178, 141)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(41, 13)
        Me.Label205.TabIndex = 205
        Me.Label205.Text = "28""  H "
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.BackColor = System.Drawing.Color.Transparent
        Me.Label206.Location = New System.Drawing.Point(36, 18)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(208, 13)
        Me.Label206.TabIndex = 199
        Me.Label206.Text = "Metal - Power/Communications (UNELCM)"
        '
        'TabPage8
        '
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8.Controls.Add(Me.Label207)
        Me.TabPage8.Controls.Add(Me.Label208)
        Me.TabPage8.Controls.Add(Me.Label209)
        Me.TabPage8.Controls.Add(Me.Label210)
        Me.TabPage8.Controls.Add(Me.Label211)
        Me.TabPage8.Controls.Add(Me.Label212)
        Me.TabPage8.Controls.Add(Me.Ex_MetalPowerIntL4)
        Me.TabPage8.Controls.Add(Me.Ex_MetalPowerIntL3)
        Me.TabPage8.Controls.Add(Me.Ex_MetalPowerIntL2)
        Me.TabPage8.Controls.Add(Me.Ex_MetalPowerIntL1)
        Me.TabPage8.Controls.Add(Me.Ex_MetalPowerIntL0)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(282, 349)
        Me.TabPage8.TabIndex = 2
        Me.TabPage8.Text = "International - Power/Comm"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.BackColor = System.Drawing.Color.Transparent
        Me.Label207.Location = New System.Drawing.Point(51, 78)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(35, 13)
        Me.Label207.TabIndex = 209
        Me.Label207.Text = "7""  H "
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.Location = New System.Drawing.Point(48, 177)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(41, 13)
        Me.Label208.TabIndex = 208
        Me.Label208.Text = "13""  H "
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.BackColor = System.Drawing.Color.Transparent
        Me.Label209.Location = New System.Drawing.Point(48, 303)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(41, 13)
        Me.Label209.TabIndex = 207
        Me.Label209.Text = "22""  H "
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.BackColor = System.Drawing.Color.Transparent
        Me.Label210.Location = New System.Drawing.Point(178, 303)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(41, 13)
        Me.Label210.TabIndex = 206
        Me.Label210.Text = "37""  H "
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.BackColor = System.Drawing.Color.Transparent
        Me.Label211.Location = New System.Drawing.Point(178, 141)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(41, 13)
        Me.Label211.TabIndex = 205
        Me.Label211.Text = "28""  H "
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.Color.Transparent
        Me.Label212.Location = New System.Drawing.Point(6, 18)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(269, 13)
        Me.Label212.TabIndex = 199

    End Sub

End Class
