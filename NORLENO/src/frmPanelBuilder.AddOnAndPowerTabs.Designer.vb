Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber2)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_3)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_0)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_1)
        Me.pnlAddOn.Location = New System.Drawing.Point(6, 22)
        Me.pnlAddOn.Name = "pnlAddOn"
        Me.pnlAddOn.Size = New System.Drawing.Size(270, 320)
        Me.pnlAddOn.TabIndex = 49
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.Silver
        Me.Label163.Location = New System.Drawing.Point(1, 97)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(270, 1)
        Me.Label163.TabIndex = 40
        '
        'lblAddOnNumber10
        '
        Me.lblAddOnNumber10.AutoSize = True
        Me.lblAddOnNumber10.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber10.Location = New System.Drawing.Point(113, 59)
        Me.lblAddOnNumber10.Name = "lblAddOnNumber10"
        Me.lblAddOnNumber10.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber10.TabIndex = 39
        Me.lblAddOnNumber10.Tag = "10"
        Me.lblAddOnNumber10.Text = "0"
        '
        'Ex_AddFrame_11
        '
        Me.Ex_AddFrame_11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_11.Image = CType(resources.GetObject("Ex_AddFrame_11.Image"), System.Drawing.Image)
        Me.Ex_AddFrame_11.Location = New System.Drawing.Point(197, 75)
        Me.Ex_AddFrame_11.Name = "Ex_AddFrame_11"
        Me.Ex_AddFrame_11.Size = New System.Drawing.Size(56, 13)
        Me.Ex_AddFrame_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_11.TabIndex = 38
        Me.Ex_AddFrame_11.TabStop = False
        Me.Ex_AddFrame_11.Tag = "11"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(20, 75)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(32, 13)
        Me.Label49.TabIndex = 37
        Me.Label49.Text = "9""  H"
        '
        'lblAddOnNumber11
        '
        Me.lblAddOnNumber11.AutoSize = True
        Me.lblAddOnNumber11.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber11.Location = New System.Drawing.Point(219, 59)
        Me.lblAddOnNumber11.Name = "lblAddOnNumber11"
        Me.lblAddOnNumber11.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber11.TabIndex = 36
        Me.lblAddOnNumber11.Tag = "11"
        Me.lblAddOnNumber11.Text = "0"
        '
        'Ex_AddFrame_10
        '
        Me.Ex_AddFrame_10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_10.Image = CType(resources.GetObject("Ex_AddFrame_10.Image"), System.Drawing.Image)
        Me.Ex_AddFrame_10.Location = New System.Drawing.Point(91, 75)
        Me.Ex_AddFrame_10.Name = "Ex_AddFrame_10"
        Me.Ex_AddFrame_10.Size = New System.Drawing.Size(56, 13)
        Me.Ex_AddFrame_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_10.TabIndex = 35
        Me.Ex_AddFrame_10.TabStop = False
        Me.Ex_AddFrame_10.Tag = "10"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(19, 12)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(38, 13)
        Me.Label250.TabIndex = 34
        Me.Label250.Text = "Height"
        '
        'lblAddOnNumber4
        '
        Me.lblAddOnNumber4.AutoSize = True
        Me.lblAddOnNumber4.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber4.Location = New System.Drawing.Point(113, 175)
        Me.lblAddOnNumber4.Name = "lblAddOnNumber4"
        Me.lblAddOnNumber4.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber4.TabIndex = 33
        Me.lblAddOnNumber4.Tag = "4"
        Me.lblAddOnNumber4.Text = "0"
        '
        'Ex_AddFrame_4
        '
        Me.Ex_AddFrame_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_4.Location = New System.Drawing.Point(91, 192)
        Me.Ex_AddFrame_4.Name = "Ex_AddFrame_4"
        Me.Ex_AddFrame_4.Size = New System.Drawing.Size(56, 36)
        Me.Ex_AddFrame_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_4.TabIndex = 32
        Me.Ex_AddFrame_4.TabStop = False
        Me.Ex_AddFrame_4.Tag = "4"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(184, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 35)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Non-Symmetric      (KPOF)"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(89, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 35)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Symmetric   (KPOW)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 268)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "30""  H"
        '
        'lblAddOnNumber3
        '
        Me.lblAddOnNumber3.AutoSize = True
        Me.lblAddOnNumber3.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber3.Location = New System.Drawing.Point(113, 110)
        Me.lblAddOnNumber3.Name = "lblAddOnNumber3"
        Me.lblAddOnNumber3.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber3.TabIndex = 28
        Me.lblAddOnNumber3.Tag = "3"
        Me.lblAddOnNumber3.Text = "0"
        '
        'lblAddOnNumber5
        '
        Me.lblAddOnNumber5.AutoSize = True
        Me.lblAddOnNumber5.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber5.Location = New System.Drawing.Point(113, 250)
        Me.lblAddOnNumber5.Name = "lblAddOnNumber5"
        Me.lblAddOnNumber5.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber5.TabIndex = 27
        Me.lblAddOnNumber5.Tag = "5"
        Me.lblAddOnNumber5.Text = "0"
        '
        'Ex_AddFrame_5
        '
        Me.Ex_AddFrame_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_5.Location = New System.Drawing.Point(91, 267)
        Me.Ex_AddFrame_5.Name = "Ex_AddFrame_5"
        Me.Ex_AddFrame_5.Size = New System.Drawing.Size(56, 46)
        Me.Ex_AddFrame_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_5.TabIndex = 25
        Me.Ex_AddFrame_5.TabStop = False
        Me.Ex_AddFrame_5.Tag = "5"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(20, 203)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(38, 13)
        Me.Label139.TabIndex = 20
        Me.Label139.Text = "24""  H"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(17, 130)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(38, 13)
        Me.Label140.TabIndex = 19
        Me.Label140.Text = "15""  H"
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Silver
        Me.Label137.Location = New System.Drawing.Point(171, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(1, 315)
        Me.Label137.TabIndex = 18
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Silver
        Me.Label138.Location = New System.Drawing.Point(71, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(1, 315)
        Me.Label138.TabIndex = 17
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.Silver
        Me.Label134.Location = New System.Drawing.Point(1, 240)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(270, 1)
        Me.Label134.TabIndex = 14
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.Silver
        Me.Label133.Location = New System.Drawing.Point(3, 162)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(270, 1)
        Me.Label133.TabIndex = 13
        '
        'lblAddOnNumber1
        '
        Me.lblAddOnNumber1.AutoSize = True
        Me.lblAddOnNumber1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber1.Location = New System.Drawing.Point(219, 175)
        Me.lblAddOnNumber1.Name = "lblAddOnNumber1"
        Me.lblAddOnNumber1.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber1.TabIndex = 5
        Me.lblAddOnNumber1.Tag = "1"
        Me.lblAddOnNumber1.Text = "0"
        '
        'lblAddOnNumber0
        '
        Me.lblAddOnNumber0.AutoSize = True
        Me.lblAddOnNumber0.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber0.Location = New System.Drawing.Point(219, 110)
        Me.lblAddOnNumber0.Name = "lblAddOnNumber0"
        Me.lblAddOnNumber0.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber0.TabIndex = 4
        Me.lblAddOnNumber0.Tag = "0"
        Me.lblAddOnNumber0.Text = "0"
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Silver
        Me.Label132.Location = New System.Drawing.Point(0, 54)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(270, 1)
        Me.Label132.TabIndex = 12
        '
        'Ex_AddFrame_2
        '
        Me.Ex_AddFrame_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_2.Location = New System.Drawing.Point(197, 267)
        Me.Ex_AddFrame_2.Name = "Ex_AddFrame_2"
        Me.Ex_AddFrame_2.Size = New System.Drawing.Size(56, 46)
        Me.Ex_AddFrame_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_2.TabIndex = 1
        Me.Ex_AddFrame_2.TabStop = False
        Me.Ex_AddFrame_2.Tag = "2"
        '
        'lblAddOnNumber2
        '
        Me.lblAddOnNumber2.AutoSize = True
        Me.lblAddOnNumber2.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber2.Location = New System.Drawing.Point(219, 250)
        Me.lblAddOnNumber2.Name = "lblAddOnNumber2"
        Me.lblAddOnNumber2.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber2.TabIndex = 3
        Me.lblAddOnNumber2.Tag = "2"
        Me.lblAddOnNumber2.Text = "0"
        '
        'Ex_AddFrame_3
        '
        Me.Ex_AddFrame_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_3.Location = New System.Drawing.Point(91, 127)
        Me.Ex_AddFrame_3.Name = "Ex_AddFrame_3"
        Me.Ex_AddFrame_3.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_3.TabIndex = 0
        Me.Ex_AddFrame_3.TabStop = False
        Me.Ex_AddFrame_3.Tag = "3"
        '
        'Ex_AddFrame_0
        '
        Me.Ex_AddFrame_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_0.Location = New System.Drawing.Point(197, 127)
        Me.Ex_AddFrame_0.Name = "Ex_AddFrame_0"
        Me.Ex_AddFrame_0.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_0.TabIndex = 23
        Me.Ex_AddFrame_0.TabStop = False
        Me.Ex_AddFrame_0.Tag = "0"
        '
        'Ex_AddFrame_1
        '
        Me.Ex_AddFrame_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_1.Location = New System.Drawing.Point(197, 192)
        Me.Ex_AddFrame_1.Name = "Ex_AddFrame_1"
        Me.Ex_AddFrame_1.Size = New System.Drawing.Size(56, 36)
        Me.Ex_AddFrame_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_1.TabIndex = 24
        Me.Ex_AddFrame_1.TabStop = False
        Me.Ex_AddFrame_1.Tag = "1"
        '
        'KPOB
        '
        Me.KPOB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KPOB.Controls.Add(Me.Label279)
        Me.KPOB.Controls.Add(Me.Panel1)
        Me.KPOB.Location = New System.Drawing.Point(4, 22)
        Me.KPOB.Name = "KPOB"
        Me.KPOB.Size = New System.Drawing.Size(285, 349)
        Me.KPOB.TabIndex = 1
        Me.KPOB.Text = "KPOBW, KPOBF"
        Me.KPOB.UseVisualStyleBackColor = True
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Location = New System.Drawing.Point(81, 7)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(120, 13)
        Me.Label279.TabIndex = 51
        Me.Label279.Text = "Panel Add-On to KP_30"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label251)
        Me.Panel1.Controls.Add(Me.lblAddOnNumber7)
        Me.Panel1.Controls.Add(Me.Ex_AddFrame_7)
        Me.Panel1.Controls.Add(Me.Label253)
        Me.Panel1.Controls.Add(Me.Label254)
        Me.Panel1.Controls.Add(Me.lblAddOnNumber6)
        Me.Panel1.Controls.Add(Me.Ex_AddFrame_9)
        Me.Panel1.Controls.Add(Me.Ex_AddFrame_8)
        Me.Panel1.Controls.Add(Me.Label258)
        Me.Panel1.Controls.Add(Me.Label259)
        Me.Panel1.Controls.Add(Me.Label260)
        Me.Panel1.Controls.Add(Me.Label261)
        Me.Panel1.Controls.Add(Me.Label262)
        Me.Panel1.Controls.Add(Me.Label263)
        Me.Panel1.Controls.Add(Me.lblAddOnNumber9)
        Me.Panel1.Controls.Add(Me.lblAddOnNumber8)
        Me.Panel1.Controls.Add(Me.Label266)
        Me.Panel1.Controls.Add(Me.Ex_AddFrame_6)
        Me.Panel1.Location = New System.Drawing.Point(6, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(270, 291)
        Me.Panel1.TabIndex = 50
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Location = New System.Drawing.Point(19, 12)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(38, 13)
        Me.Label251.TabIndex = 34
        Me.Label251.Text = "Height"
        '
        'lblAddOnNumber7
        '
        Me.lblAddOnNumber7.AutoSize = True
        Me.lblAddOnNumber7.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber7.Location = New System.Drawing.Point(112, 135)
        Me.lblAddOnNumber7.Name = "lblAddOnNumber7"
        Me.lblAddOnNumber7.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber7.TabIndex = 33
        Me.lblAddOnNumber7.Tag = "7"
        Me.lblAddOnNumber7.Text = "0"
        '
        'Ex_AddFrame_7
        '
        Me.Ex_AddFrame_7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_7.Image = CType(resources.GetObject("Ex_AddFrame_7.Image"), System.Drawing.Image)
        Me.Ex_AddFrame_7.Location = New System.Drawing.Point(90, 150)
        Me.Ex_AddFrame_7.Name = "Ex_AddFrame_7"
        Me.Ex_AddFrame_7.Size = New System.Drawing.Size(56, 33)
        Me.Ex_AddFrame_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_7.TabIndex = 32
        Me.Ex_AddFrame_7.TabStop = False
        Me.Ex_AddFrame_7.Tag = "7"
        '
        'Label253
        '
        Me.Label253.Location = New System.Drawing.Point(184, 12)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(80, 27)
        Me.Label253.TabIndex = 31
        Me.Label253.Text = "Non-Symmetric     (KPOBF)"
        '
        'Label254
        '
        Me.Label254.Location = New System.Drawing.Point(89, 12)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(59, 30)
        Me.Label254.TabIndex = 30
        Me.Label254.Text = "Symmetric   (KPOBW)"
        '
        'lblAddOnNumber6
        '
        Me.lblAddOnNumber6.AutoSize = True
        Me.lblAddOnNumber6.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber6.Location = New System.Drawing.Point(112, 66)
        Me.lblAddOnNumber6.Name = "lblAddOnNumber6"
        Me.lblAddOnNumber6.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber6.TabIndex = 28
        Me.lblAddOnNumber6.Tag = "6"
        Me.lblAddOnNumber6.Text = "0"
        '
        'Ex_AddFrame_9
        '
        Me.Ex_AddFrame_9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_9.Image = CType(resources.GetObject("Ex_AddFrame_9.Image"), System.Drawing.Image)
        Me.Ex_AddFrame_9.Location = New System.Drawing.Point(196, 150)
        Me.Ex_AddFrame_9.Name = "Ex_AddFrame_9"
        Me.Ex_AddFrame_9.Size = New System.Drawing.Size(56, 33)
        Me.Ex_AddFrame_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_9.TabIndex = 24
        Me.Ex_AddFrame_9.TabStop = False
        Me.Ex_AddFrame_9.Tag = "9"
        '
        'Ex_AddFrame_8
        '
        Me.Ex_AddFrame_8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_8.Image = CType(resources.GetObject("Ex_AddFrame_8.Image"), System.Drawing.Image)
        Me.Ex_AddFrame_8.Location = New System.Drawing.Point(196, 82)
        Me.Ex_AddFrame_8.Name = "Ex_AddFrame_8"
        Me.Ex_AddFrame_8.Size = New System.Drawing.Size(56, 23)
        Me.Ex_AddFrame_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_8.TabIndex = 23
        Me.Ex_AddFrame_8.TabStop = False
        Me.Ex_AddFrame_8.Tag = "8"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Location = New System.Drawing.Point(19, 150)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(38, 13)
        Me.Label258.TabIndex = 20
        Me.Label258.Text = "21""  H"
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(19, 82)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(38, 13)
        Me.Label259.TabIndex = 19
        Me.Label259.Text = "12""  H"
        '
        'Label260
        '
        Me.Label260.BackColor = System.Drawing.Color.Silver
        Me.Label260.Location = New System.Drawing.Point(170, 15)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(1, 280)
        Me.Label260.TabIndex = 18
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.Color.Silver
        Me.Label261.Location = New System.Drawing.Point(70, 15)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(1, 280)
        Me.Label261.TabIndex = 17
        '
        'Label262
        '
        Me.Label262.BackColor = System.Drawing.Color.Silver
        Me.Label262.Location = New System.Drawing.Point(0, 200)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(270, 1)
        Me.Label262.TabIndex = 14
        '
        'Label263
        '
        Me.Label263.BackColor = System.Drawing.Color.Silver
        Me.Label263.Location = New System.Drawing.Point(0, 127)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(270, 1)
        Me.Label263.TabIndex = 13
        '
        'lblAddOnNumber9
        '
        Me.lblAddOnNumber9.AutoSize = True
        Me.lblAddOnNumber9.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber9.Location = New System.Drawing.Point(218, 135)
        Me.lblAddOnNumber9.Name = "lblAddOnNumber9"
        Me.lblAddOnNumber9.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber9.TabIndex = 5
        Me.lblAddOnNumber9.Tag = "9"
        Me.lblAddOnNumber9.Text = "0"
        '
        'lblAddOnNumber8
        '
        Me.lblAddOnNumber8.AutoSize = True
        Me.lblAddOnNumber8.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber8.Location = New System.Drawing.Point(218, 66)
        Me.lblAddOnNumber8.Name = "lblAddOnNumber8"
        Me.lblAddOnNumber8.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber8.TabIndex = 4
        Me.lblAddOnNumber8.Tag = "8"
        Me.lblAddOnNumber8.Text = "0"
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.Color.Silver
        Me.Label266.Location = New System.Drawing.Point(0, 54)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(270, 1)
        Me.Label266.TabIndex = 12
        '
        'Ex_AddFrame_6
        '
        Me.Ex_AddFrame_6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_6.Image = CType(resources.GetObject("Ex_AddFrame_6.Image"), System.Drawing.Image)
        Me.Ex_AddFrame_6.Location = New System.Drawing.Point(90, 82)
        Me.Ex_AddFrame_6.Name = "Ex_AddFrame_6"
        Me.Ex_AddFrame_6.Size = New System.Drawing.Size(56, 23)
        Me.Ex_AddFrame_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_6.TabIndex = 0
        Me.Ex_AddFrame_6.TabStop = False
        Me.Ex_AddFrame_6.Tag = "6"
        '
        'Tab_Page12
        '
        Me.Tab_Page12.Controls.Add(Me.TabPage6)
        Me.Tab_Page12.Controls.Add(Me.TabPage7)
        Me.Tab_Page12.Controls.Add(Me.TabPage17)
        Me.Tab_Page12.Controls.Add(Me.TabPage16)
        Me.Tab_Page12.Controls.Add(Me.TabPage39)
        Me.Tab_Page12.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page12.Name = "Tab_Page12"
        Me.Tab_Page12.Padding = New System.Drawing.Point(13, 3)
        Me.Tab_Page12.SelectedIndex = 0
        Me.Tab_Page12.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page12.TabIndex = 73
        Me.Tab_Page12.TabStop = False
        Me.Tab_Page12.Tag = "12"
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6.Controls.Add(Me.Label37)
        Me.TabPage6.Controls.Add(Me.Label277)
        Me.TabPage6.Controls.Add(Me.Ex_Acoustic_Power12)
        Me.TabPage6.Controls.Add(Me.Ex_Acoustic_Power36)
        Me.TabPage6.Controls.Add(Me.Label230)
        Me.TabPage6.Controls.Add(Me.Ex_Acoustic_Power9)
        Me.TabPage6.Controls.Add(Me.Label229)
        Me.TabPage6.Controls.Add(Me.Ex_Acoustic_Power21)
        Me.TabPage6.Controls.Add(Me.Label228)
        Me.TabPage6.Controls.Add(Me.Ex_Acoustic_Power24)
        Me.TabPage6.Controls.Add(Me.Label161)
        Me.TabPage6.Controls.Add(Me.Label162)
        Me.TabPage6.Controls.Add(Me.Ex_Acoustic_Power30)
        Me.TabPage6.Controls.Add(Me.Label171)
        Me.TabPage6.Controls.Add(Me.Ex_Acoustic_Power15)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(285, 349)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "KEC"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(319, 164)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(38, 13)
        Me.Label37.TabIndex = 105
        Me.Label37.Text = "36""  H"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.BackColor = System.Drawing.Color.Transparent
        Me.Label277.Location = New System.Drawing.Point(187, 88)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(38, 13)
        Me.Label277.TabIndex = 103
        Me.Label277.Text = "12""  H"
        '
        'Ex_Acoustic_Power12
        '
        Me.Ex_Acoustic_Power12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Power12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Power12.Image = CType(resources.GetObject("Ex_Acoustic_Power12.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Power12.Location = New System.Drawing.Point(149, 50)
        Me.Ex_Acoustic_Power12.Name = "Ex_Acoustic_Power12"
        Me.Ex_Acoustic_Power12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Acoustic_Power12.TabIndex = 102
        Me.Ex_Acoustic_Power12.TabStop = False
        Me.Ex_Acoustic_Power12.Tag = "2"
        '
        'Ex_Acoustic_Power36
        '
        Me.Ex_Acoustic_Power36.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Power36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Power36.Image = CType(resources.GetObject("Ex_Acoustic_Power36.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Power36.Location = New System.Drawing.Point(280, 50)
        Me.Ex_Acoustic_Power36.Name = "Ex_Acoustic_Power36"
        Me.Ex_Acoustic_Power36.Size = New System.Drawing.Size(117, 108)
        Me.Ex_Acoustic_Power36.TabIndex = 104
        Me.Ex_Acoustic_Power36.TabStop = False
        Me.Ex_Acoustic_Power36.Tag = "10"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.BackColor = System.Drawing.Color.Transparent
        Me.Label230.Location = New System.Drawing.Point(58, 79)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(35, 13)
        Me.Label230.TabIndex = 93
        Me.Label230.Text = "9""  H "
        '
        'Ex_Acoustic_Power9
        '
        Me.Ex_Acoustic_Power9.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Power9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Power9.Image = CType(resources.GetObject("Ex_Acoustic_Power9.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Power9.Location = New System.Drawing.Point(18, 50)
        Me.Ex_Acoustic_Power9.Name = "Ex_Acoustic_Power9"
        Me.Ex_Acoustic_Power9.Size = New System.Drawing.Size(115, 27)
        Me.Ex_Acoustic_Power9.TabIndex = 92
        Me.Ex_Acoustic_Power9.TabStop = False
        Me.Ex_Acoustic_Power9.Tag = "1"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.BackColor = System.Drawing.Color.Transparent
        Me.Label229.Location = New System.Drawing.Point(187, 185)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(38, 13)
        Me.Label229.TabIndex = 91
        Me.Label229.Text = "21""  H"
        '
        'Ex_Acoustic_Power21
        '
        Me.Ex_Acoustic_Power21.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Power21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Power21.Image = CType(resources.GetObject("Ex_Acoustic_Power21.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Power21.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Acoustic_Power21.Name = "Ex_Acoustic_Power21"
        Me.Ex_Acoustic_Power21.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Acoustic_Power21.TabIndex = 90
        Me.Ex_Acoustic_Power21.TabStop = False
        Me.Ex_Acoustic_Power21.Tag = "5"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.Location = New System.Drawing.Point(56, 311)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(38, 13)
        Me.Label228.TabIndex = 89
        Me.Label228.Text = "24""  H"
        '
        'Ex_Acoustic_Power24
        '
        Me.Ex_Acoustic_Power24.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Power24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Power24.Image = CType(resources.GetObject("Ex_Acoustic_Power24.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Power24.Location = New System.Drawing.Point(18, 234)
        Me.Ex_Acoustic_Power24.Name = "Ex_Acoustic_Power24"
        Me.Ex_Acoustic_Power24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Acoustic_Power24.TabIndex = 88
        Me.Ex_Acoustic_Power24.TabStop = False
        Me.Ex_Acoustic_Power24.Tag = "6"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Location = New System.Drawing.Point(24, 7)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(234, 13)
        Me.Label161.TabIndex = 87
        Me.Label161.Text = "Acoustic Power/Communication Elements (KEC)"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Location = New System.Drawing.Point(187, 311)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(38, 13)
        Me.Label162.TabIndex = 86
        Me.Label162.Text = "30""  H"
        '
        'Ex_Acoustic_Power30
        '
        Me.Ex_Acoustic_Power30.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Power30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Power30.Image = CType(resources.GetObject("Ex_Acoustic_Power30.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Power30.Location = New System.Drawing.Point(149, 216)
        Me.Ex_Acoustic_Power30.Name = "Ex_Acoustic_Power30"
        Me.Ex_Acoustic_Power30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Acoustic_Power30.TabIndex = 85
        Me.Ex_Acoustic_Power30.TabStop = False
        Me.Ex_Acoustic_Power30.Tag = "8"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Location = New System.Drawing.Point(56, 185)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(38, 13)
        Me.Label171.TabIndex = 84
        Me.Label171.Text = "15""  H"
        '
        'Ex_Acoustic_Power15
        '
        Me.Ex_Acoustic_Power15.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic_Power15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic_Power15.Image = CType(resources.GetObject("Ex_Acoustic_Power15.Image"), System.Drawing.Image)
        Me.Ex_Acoustic_Power15.Location = New System.Drawing.Point(18, 137)
        Me.Ex_Acoustic_Power15.Name = "Ex_Acoustic_Power15"
        Me.Ex_Acoustic_Power15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Acoustic_Power15.TabIndex = 83
        Me.Ex_Acoustic_Power15.TabStop = False
        Me.Ex_Acoustic_Power15.Tag = "3"
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7.Controls.Add(Me.Label100)
        Me.TabPage7.Controls.Add(Me.Ex_Fabric_Power36)
        Me.TabPage7.Controls.Add(Me.Label276)
        Me.TabPage7.Controls.Add(Me.Ex_Fabric_Power12)
        Me.TabPage7.Controls.Add(Me.Label231)
        Me.TabPage7.Controls.Add(Me.Ex_Fabric_Power9)
        Me.TabPage7.Controls.Add(Me.Label232)
        Me.TabPage7.Controls.Add(Me.Ex_Fabric_Power21)
        Me.TabPage7.Controls.Add(Me.Label233)
        Me.TabPage7.Controls.Add(Me.Ex_Fabric_Power24)
        Me.TabPage7.Controls.Add(Me.Label114)
        Me.TabPage7.Controls.Add(Me.Label115)
        Me.TabPage7.Controls.Add(Me.Ex_Fabric_Power30)
        Me.TabPage7.Controls.Add(Me.Label160)
        Me.TabPage7.Controls.Add(Me.Ex_Fabric_Power15)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(285, 349)
        Me.TabPage7.TabIndex = 1
        Me.TabPage7.Text = "KEE"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Location = New System.Drawing.Point(319, 164)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(38, 13)
        Me.Label100.TabIndex = 107
        Me.Label100.Text = "36""  H"
        '
        'Ex_Fabric_Power36
        '
        Me.Ex_Fabric_Power36.BackColor = System.Drawing.Color.DarkCyan
        Me.Ex_Fabric_Power36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Power36.Image = CType(resources.GetObject("Ex_Fabric_Power36.Image"), System.Drawing.Image)
        Me.Ex_Fabric_Power36.Location = New System.Drawing.Point(280, 50)
        Me.Ex_Fabric_Power36.Name = "Ex_Fabric_Power36"
        Me.Ex_Fabric_Power36.Size = New System.Drawing.Size(117, 108)
        Me.Ex_Fabric_Power36.TabIndex = 106
        Me.Ex_Fabric_Power36.TabStop = False
        Me.Ex_Fabric_Power36.Tag = "10"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.BackColor = System.Drawing.Color.Transparent
        Me.Label276.Location = New System.Drawing.Point(187, 89)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(38, 13)
        Me.Label276.TabIndex = 101
        Me.Label276.Text = "12""  H"
        '
        'Ex_Fabric_Power12
        '
        Me.Ex_Fabric_Power12.BackColor = System.Drawing.Color.DarkCyan
        Me.Ex_Fabric_Power12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Power12.Image = CType(resources.GetObject("Ex_Fabric_Power12.Image"), System.Drawing.Image)
        Me.Ex_Fabric_Power12.Location = New System.Drawing.Point(149, 50)
        Me.Ex_Fabric_Power12.Name = "Ex_Fabric_Power12"
        Me.Ex_Fabric_Power12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Fabric_Power12.TabIndex = 100
        Me.Ex_Fabric_Power12.TabStop = False
        Me.Ex_Fabric_Power12.Tag = "2"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.BackColor = System.Drawing.Color.Transparent
        Me.Label231.Location = New System.Drawing.Point(58, 79)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(35, 13)
        Me.Label231.TabIndex = 99
        Me.Label231.Text = "9""  H "
        '
        'Ex_Fabric_Power9
        '
        Me.Ex_Fabric_Power9.BackColor = System.Drawing.Color.DarkCyan
        Me.Ex_Fabric_Power9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Power9.Image = CType(resources.GetObject("Ex_Fabric_Power9.Image"), System.Drawing.Image)
        Me.Ex_Fabric_Power9.Location = New System.Drawing.Point(18, 50)
        Me.Ex_Fabric_Power9.Name = "Ex_Fabric_Power9"
        Me.Ex_Fabric_Power9.Size = New System.Drawing.Size(115, 27)
        Me.Ex_Fabric_Power9.TabIndex = 98
        Me.Ex_Fabric_Power9.TabStop = False
        Me.Ex_Fabric_Power9.Tag = "1"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.BackColor = System.Drawing.Color.Transparent
        Me.Label232.Location = New System.Drawing.Point(187, 185)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(38, 13)
        Me.Label232.TabIndex = 97
        Me.Label232.Text = "21""  H"
        '
        'Ex_Fabric_Power21
        '
        Me.Ex_Fabric_Power21.BackColor = System.Drawing.Color.DarkCyan
        Me.Ex_Fabric_Power21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Power21.Image = CType(resources.GetObject("Ex_Fabric_Power21.Image"), System.Drawing.Image)
        Me.Ex_Fabric_Power21.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Fabric_Power21.Name = "Ex_Fabric_Power21"
        Me.Ex_Fabric_Power21.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Fabric_Power21.TabIndex = 96
        Me.Ex_Fabric_Power21.TabStop = False
        Me.Ex_Fabric_Power21.Tag = "5"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.BackColor = System.Drawing.Color.Transparent
        Me.Label233.Location = New System.Drawing.Point(56, 311)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(38, 13)
        Me.Label233.TabIndex = 95
        Me.Label233.Text = "24""  H"
        '
        'Ex_Fabric_Power24
        '
        Me.Ex_Fabric_Power24.BackColor = System.Drawing.Color.DarkCyan
        Me.Ex_Fabric_Power24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Power24.Image = CType(resources.GetObject("Ex_Fabric_Power24.Image"), System.Drawing.Image)
        Me.Ex_Fabric_Power24.Location = New System.Drawing.Point(18, 234)
        Me.Ex_Fabric_Power24.Name = "Ex_Fabric_Power24"
        Me.Ex_Fabric_Power24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Fabric_Power24.TabIndex = 94
        Me.Ex_Fabric_Power24.TabStop = False
        Me.Ex_Fabric_Power24.Tag = "6"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Location = New System.Drawing.Point(30, 7)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(222, 13)
        Me.Label114.TabIndex = 82
        Me.Label114.Text = "Fabric Power/Communication Elements (KEE)"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Location = New System.Drawing.Point(187, 311)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(38, 13)
        Me.Label115.TabIndex = 81
        Me.Label115.Text = "30""  H"
        '
        'Ex_Fabric_Power30
        '
        Me.Ex_Fabric_Power30.BackColor = System.Drawing.Color.DarkCyan
        Me.Ex_Fabric_Power30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Power30.Image = CType(resources.GetObject("Ex_Fabric_Power30.Image"), System.Drawing.Image)
        Me.Ex_Fabric_Power30.Location = New System.Drawing.Point(149, 216)
        Me.Ex_Fabric_Power30.Name = "Ex_Fabric_Power30"
        Me.Ex_Fabric_Power30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Fabric_Power30.TabIndex = 80
        Me.Ex_Fabric_Power30.TabStop = False
        Me.Ex_Fabric_Power30.Tag = "8"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Location = New System.Drawing.Point(56, 185)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(38, 13)
        Me.Label160.TabIndex = 79
        Me.Label160.Text = "15""  H"
        '
        'Ex_Fabric_Power15
        '
        Me.Ex_Fabric_Power15.BackColor = System.Drawing.Color.DarkCyan
        Me.Ex_Fabric_Power15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Power15.Image = CType(resources.GetObject("Ex_Fabric_Power15.Image"), System.Drawing.Image)
        Me.Ex_Fabric_Power15.Location = New System.Drawing.Point(18, 137)
        Me.Ex_Fabric_Power15.Name = "Ex_Fabric_Power15"
        Me.Ex_Fabric_Power15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Fabric_Power15.TabIndex = 78
        Me.Ex_Fabric_Power15.TabStop = False
        Me.Ex_Fabric_Power15.Tag = "3"
        '
        'TabPage17
        '
        Me.TabPage17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage17.Controls.Add(Me.Label113)
        Me.TabPage17.Controls.Add(Me.Label111)
        Me.TabPage17.Controls.Add(Me.Ex_Wood_Power3)
        Me.TabPage17.Controls.Add(Me.Label112)
        Me.TabPage17.Controls.Add(Me.Ex_Wood_Power1)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(285, 349)
        Me.TabPage17.TabIndex = 2
        Me.TabPage17.Text = "KEED"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Location = New System.Drawing.Point(26, 7)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(230, 13)
        Me.Label113.TabIndex = 77
        Me.Label113.Text = "Wood Power/Communication Elements (KEED)"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Location = New System.Drawing.Point(56, 228)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(38, 13)
        Me.Label111.TabIndex = 75
        Me.Label111.Text = "30""  H"
        Me.Label111.Visible = False
        '
        'Ex_Wood_Power3
        '
        Me.Ex_Wood_Power3.Image = CType(resources.GetObject("Ex_Wood_Power3.Image"), System.Drawing.Image)
        Me.Ex_Wood_Power3.Location = New System.Drawing.Point(18, 137)
        Me.Ex_Wood_Power3.Name = "Ex_Wood_Power3"
        Me.Ex_Wood_Power3.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Wood_Power3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Wood_Power3.TabIndex = 74
        Me.Ex_Wood_Power3.TabStop = False
        Me.Ex_Wood_Power3.Tag = "8"
        Me.Ex_Wood_Power3.Visible = False
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Location = New System.Drawing.Point(56, 96)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(38, 13)
        Me.Label112.TabIndex = 73
        Me.Label112.Text = "15""  H"
        '
        'Ex_Wood_Power1
        '
        Me.Ex_Wood_Power1.Image = CType(resources.GetObject("Ex_Wood_Power1.Image"), System.Drawing.Image)
        Me.Ex_Wood_Power1.Location = New System.Drawing.Point(18, 50)
        Me.Ex_Wood_Power1.Name = "Ex_Wood_Power1"
        Me.Ex_Wood_Power1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Wood_Power1.TabIndex = 72
        Me.Ex_Wood_Power1.TabStop = False
        Me.Ex_Wood_Power1.Tag = "3"
        '
        'TabPage16
        '
        Me.TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage16.Controls.Add(Me.Label235)
        Me.TabPage16.Controls.Add(Me.Ex_Internationai_Power9)
        Me.TabPage16.Controls.Add(Me.Label236)
        Me.TabPage16.Controls.Add(Me.Ex_Internationai_Power21)
        Me.TabPage16.Controls.Add(Me.Label234)
        Me.TabPage16.Controls.Add(Me.Ex_Internationai_Power24)
        Me.TabPage16.Controls.Add(Me.Label116)
        Me.TabPage16.Controls.Add(Me.Label158)
        Me.TabPage16.Controls.Add(Me.Ex_Internationai_Power30)
        Me.TabPage16.Controls.Add(Me.Label159)
        Me.TabPage16.Controls.Add(Me.Ex_Internationai_Power15)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(285, 349)
        Me.TabPage16.TabIndex = 3
        Me.TabPage16.Text = "VKEC"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.BackColor = System.Drawing.Color.Transparent
        Me.Label235.Location = New System.Drawing.Point(58, 79)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(35, 13)
        Me.Label235.TabIndex = 98
        Me.Label235.Text = "9""  H "
        '
        'Ex_Internationai_Power9
        '
        Me.Ex_Internationai_Power9.Image = CType(resources.GetObject("Ex_Internationai_Power9.Image"), System.Drawing.Image)
        Me.Ex_Internationai_Power9.Location = New System.Drawing.Point(18, 50)
        Me.Ex_Internationai_Power9.Name = "Ex_Internationai_Power9"
        Me.Ex_Internationai_Power9.Size = New System.Drawing.Size(115, 27)
        Me.Ex_Internationai_Power9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Internationai_Power9.TabIndex = 97
        Me.Ex_Internationai_Power9.TabStop = False
        Me.Ex_Internationai_Power9.Tag = "1"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.BackColor = System.Drawing.Color.Transparent
        Me.Label236.Location = New System.Drawing.Point(56, 311)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(38, 13)
        Me.Label236.TabIndex = 96
        Me.Label236.Text = "21""  H"
        '
        'Ex_Internationai_Power21
        '
        Me.Ex_Internationai_Power21.Image = CType(resources.GetObject("Ex_Internationai_Power21.Image"), System.Drawing.Image)
        Me.Ex_Internationai_Power21.Location = New System.Drawing.Point(18, 243)
        Me.Ex_Internationai_Power21.Name = "Ex_Internationai_Power21"
        Me.Ex_Internationai_Power21.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Internationai_Power21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Internationai_Power21.TabIndex = 95
        Me.Ex_Internationai_Power21.TabStop = False
        Me.Ex_Internationai_Power21.Tag = "5"
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.BackColor = System.Drawing.Color.Transparent
        Me.Label234.Location = New System.Drawing.Point(187, 124)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(38, 13)
        Me.Label234.TabIndex = 91
        Me.Label234.Text = "24""  H"
        '
        'Ex_Internationai_Power24
        '
        Me.Ex_Internationai_Power24.Image = CType(resources.GetObject("Ex_Internationai_Power24.Image"), System.Drawing.Image)
        Me.Ex_Internationai_Power24.Location = New System.Drawing.Point(149, 50)
        Me.Ex_Internationai_Power24.Name = "Ex_Internationai_Power24"
        Me.Ex_Internationai_Power24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Internationai_Power24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Internationai_Power24.TabIndex = 90
        Me.Ex_Internationai_Power24.TabStop = False
        Me.Ex_Internationai_Power24.Tag = "6"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Location = New System.Drawing.Point(12, 7)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(258, 13)
        Me.Label116.TabIndex = 82
        Me.Label116.Text = "International Power/Communication Elements (VKEC)"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Location = New System.Drawing.Point(187, 311)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(38, 13)
        Me.Label158.TabIndex = 81
        Me.Label158.Text = "30""  H"
        '
        'Ex_Internationai_Power30
        '
        Me.Ex_Internationai_Power30.Image = CType(resources.GetObject("Ex_Internationai_Power30.Image"), System.Drawing.Image)
        Me.Ex_Internationai_Power30.Location = New System.Drawing.Point(149, 216)
        Me.Ex_Internationai_Power30.Name = "Ex_Internationai_Power30"
        Me.Ex_Internationai_Power30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Internationai_Power30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Internationai_Power30.TabIndex = 80
        Me.Ex_Internationai_Power30.TabStop = False
        Me.Ex_Internationai_Power30.Tag = "8"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Location = New System.Drawing.Point(56, 185)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(38, 13)
        Me.Label159.TabIndex = 79
        Me.Label159.Text = "15""  H"
        '
        'Ex_Internationai_Power15
        '
        Me.Ex_Internationai_Power15.Image = CType(resources.GetObject("Ex_Internationai_Power15.Image"), System.Drawing.Image)
        Me.Ex_Internationai_Power15.Location = New System.Drawing.Point(18, 137)
        Me.Ex_Internationai_Power15.Name = "Ex_Internationai_Power15"
        Me.Ex_Internationai_Power15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Internationai_Power15.TabIndex = 78
        Me.Ex_Internationai_Power15.TabStop = False
        Me.Ex_Internationai_Power15.Tag = "3"
        '
        'TabPage39
        '
        Me.TabPage39.AutoScroll = True
    End Sub

End Class
