Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Ex_Glazed4
        '
        Me.Ex_Glazed4.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Glazed4.TabIndex = 41
        Me.Ex_Glazed4.TabStop = False
        Me.Ex_Glazed4.Tag = "2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(53, 233)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(38, 13)
        Me.Label38.TabIndex = 40
        Me.Label38.Text = "30""  H"
        '
        'Ex_Glazed2
        '
        Me.Ex_Glazed2.Image = CType(resources.GetObject("Ex_Glazed2.Image"), System.Drawing.Image)
        Me.Ex_Glazed2.Location = New System.Drawing.Point(15, 140)
        Me.Ex_Glazed2.Name = "Ex_Glazed2"
        Me.Ex_Glazed2.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Glazed2.TabIndex = 39
        Me.Ex_Glazed2.TabStop = False
        Me.Ex_Glazed2.Tag = "2"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(323, 114)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(35, 13)
        Me.Label53.TabIndex = 38
        Me.Label53.Text = "15"" H"
        '
        'Ex_Glazed5
        '
        Me.Ex_Glazed5.Image = CType(resources.GetObject("Ex_Glazed5.Image"), System.Drawing.Image)
        Me.Ex_Glazed5.Location = New System.Drawing.Point(283, 67)
        Me.Ex_Glazed5.Name = "Ex_Glazed5"
        Me.Ex_Glazed5.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed5.TabIndex = 37
        Me.Ex_Glazed5.TabStop = False
        Me.Ex_Glazed5.Tag = "1"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Location = New System.Drawing.Point(457, 114)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(35, 13)
        Me.Label54.TabIndex = 36
        Me.Label54.Text = "15"" H"
        '
        'Ex_Glazed7
        '
        Me.Ex_Glazed7.Image = CType(resources.GetObject("Ex_Glazed7.Image"), System.Drawing.Image)
        Me.Ex_Glazed7.Location = New System.Drawing.Point(417, 67)
        Me.Ex_Glazed7.Name = "Ex_Glazed7"
        Me.Ex_Glazed7.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed7.TabIndex = 35
        Me.Ex_Glazed7.TabStop = False
        Me.Ex_Glazed7.Tag = "1"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Location = New System.Drawing.Point(189, 114)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(35, 13)
        Me.Label55.TabIndex = 34
        Me.Label55.Text = "15"" H"
        '
        'Ex_Glazed3
        '
        Me.Ex_Glazed3.Image = CType(resources.GetObject("Ex_Glazed3.Image"), System.Drawing.Image)
        Me.Ex_Glazed3.Location = New System.Drawing.Point(149, 67)
        Me.Ex_Glazed3.Name = "Ex_Glazed3"
        Me.Ex_Glazed3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed3.TabIndex = 33
        Me.Ex_Glazed3.TabStop = False
        Me.Ex_Glazed3.Tag = "1"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Location = New System.Drawing.Point(53, 114)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(35, 13)
        Me.Label56.TabIndex = 32
        Me.Label56.Text = "15"" H"
        '
        'Ex_Glazed1
        '
        Me.Ex_Glazed1.Image = CType(resources.GetObject("Ex_Glazed1.Image"), System.Drawing.Image)
        Me.Ex_Glazed1.Location = New System.Drawing.Point(15, 67)
        Me.Ex_Glazed1.Name = "Ex_Glazed1"
        Me.Ex_Glazed1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed1.TabIndex = 31
        Me.Ex_Glazed1.TabStop = False
        Me.Ex_Glazed1.Tag = "1"
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(417, 38)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(74, 26)
        Me.Label62.TabIndex = 62
        Me.Label62.Text = "Square Portal      (TAGS3)"
        Me.Label62.Visible = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Location = New System.Drawing.Point(417, 233)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(38, 13)
        Me.Label87.TabIndex = 50
        Me.Label87.Text = "30""  H"
        Me.Label87.Visible = False
        '
        'Ex_Glazed10
        '
        Me.Ex_Glazed10.Image = CType(resources.GetObject("Ex_Glazed10.Image"), System.Drawing.Image)
        Me.Ex_Glazed10.Location = New System.Drawing.Point(417, 140)
        Me.Ex_Glazed10.Name = "Ex_Glazed10"
        Me.Ex_Glazed10.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Glazed10.TabIndex = 49
        Me.Ex_Glazed10.TabStop = False
        Me.Ex_Glazed10.Tag = "2"
        Me.Ex_Glazed10.Visible = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Location = New System.Drawing.Point(417, 114)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(35, 13)
        Me.Label88.TabIndex = 48
        Me.Label88.Text = "15"" H"
        Me.Label88.Visible = False
        '
        'Ex_Glazed9
        '
        Me.Ex_Glazed9.Image = CType(resources.GetObject("Ex_Glazed9.Image"), System.Drawing.Image)
        Me.Ex_Glazed9.Location = New System.Drawing.Point(417, 67)
        Me.Ex_Glazed9.Name = "Ex_Glazed9"
        Me.Ex_Glazed9.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed9.TabIndex = 47
        Me.Ex_Glazed9.TabStop = False
        Me.Ex_Glazed9.Tag = "1"
        Me.Ex_Glazed9.Visible = False
        '
        'tabDoubleGlazed
        '
        Me.tabDoubleGlazed.AutoScroll = True
        Me.tabDoubleGlazed.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.tabDoubleGlazed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabDoubleGlazed.Controls.Add(Me.Label75)
        Me.tabDoubleGlazed.Controls.Add(Me.Label77)
        Me.tabDoubleGlazed.Controls.Add(Me.Label170)
        Me.tabDoubleGlazed.Controls.Add(Me.Label76)
        Me.tabDoubleGlazed.Controls.Add(Me.Label78)
        Me.tabDoubleGlazed.Controls.Add(Me.picInfo2)
        Me.tabDoubleGlazed.Controls.Add(Me.Label102)
        Me.tabDoubleGlazed.Controls.Add(Me.Label104)
        Me.tabDoubleGlazed.Controls.Add(Me.Label105)
        Me.tabDoubleGlazed.Controls.Add(Me.Label106)
        Me.tabDoubleGlazed.Controls.Add(Me.Label52)
        Me.tabDoubleGlazed.Controls.Add(Me.Label51)
        Me.tabDoubleGlazed.Controls.Add(Me.Label50)
        Me.tabDoubleGlazed.Controls.Add(Me.Label49)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed18)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed16)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed14)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed12)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed15)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed13)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed11)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed17)
        Me.tabDoubleGlazed.Controls.Add(Me.Label63)
        Me.tabDoubleGlazed.Controls.Add(Me.Label95)
        Me.tabDoubleGlazed.Controls.Add(Me.Label89)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed20)
        Me.tabDoubleGlazed.Controls.Add(Me.Ex_Glazed19)
        Me.tabDoubleGlazed.Location = New System.Drawing.Point(4, 22)
        Me.tabDoubleGlazed.Name = "tabDoubleGlazed"
        Me.tabDoubleGlazed.Size = New System.Drawing.Size(284, 349)
        Me.tabDoubleGlazed.TabIndex = 1
        Me.tabDoubleGlazed.Text = "Double Glazed"
        Me.tabDoubleGlazed.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label75.Location = New System.Drawing.Point(429, 38)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(90, 26)
        Me.Label75.TabIndex = 74
        Me.Label75.Text = "Square Collective     (TAGD2)"
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label77.Location = New System.Drawing.Point(177, 38)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(59, 26)
        Me.Label77.TabIndex = 73
        Me.Label77.Text = "Louvered    (TAGD4)"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(103, 9)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(77, 13)
        Me.Label170.TabIndex = 72
        Me.Label170.Text = "Double Glazed"
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label76.Location = New System.Drawing.Point(306, 38)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(69, 26)
        Me.Label76.TabIndex = 69
        Me.Label76.Text = "Square Solo     (TAGD1)"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label78.Location = New System.Drawing.Point(31, 38)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(82, 13)
        Me.Label78.TabIndex = 67
        Me.Label78.Text = "Standard (TGD)"
        '
        'picInfo2
        '
        Me.picInfo2.Image = CType(resources.GetObject("picInfo2.Image"), System.Drawing.Image)
        Me.picInfo2.Location = New System.Drawing.Point(0, 0)
        Me.picInfo2.Name = "picInfo2"
        Me.picInfo2.Size = New System.Drawing.Size(20, 20)
        Me.picInfo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picInfo2.TabIndex = 66
        Me.picInfo2.TabStop = False
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Location = New System.Drawing.Point(457, 233)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(38, 13)
        Me.Label102.TabIndex = 58
        Me.Label102.Text = "30""  H"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Location = New System.Drawing.Point(323, 233)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(38, 13)
        Me.Label104.TabIndex = 56
        Me.Label104.Text = "30""  H"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Location = New System.Drawing.Point(189, 233)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(38, 13)
        Me.Label105.TabIndex = 54
        Me.Label105.Text = "30""  H"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Location = New System.Drawing.Point(53, 233)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(38, 13)
        Me.Label106.TabIndex = 52
        Me.Label106.Text = "30""  H"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(457, 114)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(35, 13)
        Me.Label52.TabIndex = 30
        Me.Label52.Text = "15"" H"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(323, 114)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(35, 13)
        Me.Label51.TabIndex = 28
        Me.Label51.Text = "15"" H"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Location = New System.Drawing.Point(189, 114)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(35, 13)
        Me.Label50.TabIndex = 26
        Me.Label50.Text = "15"" H"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Location = New System.Drawing.Point(53, 114)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(35, 13)
        Me.Label49.TabIndex = 24
        Me.Label49.Text = "15"" H"
        '
        'Ex_Glazed18
        '
        Me.Ex_Glazed18.Image = CType(resources.GetObject("Ex_Glazed18.Image"), System.Drawing.Image)
        Me.Ex_Glazed18.Location = New System.Drawing.Point(417, 140)
        Me.Ex_Glazed18.Name = "Ex_Glazed18"
        Me.Ex_Glazed18.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Glazed18.TabIndex = 57
        Me.Ex_Glazed18.TabStop = False
        Me.Ex_Glazed18.Tag = "2"
        '
        'Ex_Glazed16
        '
        Me.Ex_Glazed16.Image = CType(resources.GetObject("Ex_Glazed16.Image"), System.Drawing.Image)
        Me.Ex_Glazed16.Location = New System.Drawing.Point(283, 140)
        Me.Ex_Glazed16.Name = "Ex_Glazed16"
        Me.Ex_Glazed16.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Glazed16.TabIndex = 55
        Me.Ex_Glazed16.TabStop = False
        Me.Ex_Glazed16.Tag = "2"
        '
        'Ex_Glazed14
        '
        Me.Ex_Glazed14.Image = CType(resources.GetObject("Ex_Glazed14.Image"), System.Drawing.Image)
        Me.Ex_Glazed14.Location = New System.Drawing.Point(149, 140)
        Me.Ex_Glazed14.Name = "Ex_Glazed14"
        Me.Ex_Glazed14.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Glazed14.TabIndex = 53
        Me.Ex_Glazed14.TabStop = False
        Me.Ex_Glazed14.Tag = "2"
        '
        'Ex_Glazed12
        '
        Me.Ex_Glazed12.Image = CType(resources.GetObject("Ex_Glazed12.Image"), System.Drawing.Image)
        Me.Ex_Glazed12.Location = New System.Drawing.Point(15, 140)
        Me.Ex_Glazed12.Name = "Ex_Glazed12"
        Me.Ex_Glazed12.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Glazed12.TabIndex = 51
        Me.Ex_Glazed12.TabStop = False
        Me.Ex_Glazed12.Tag = "2"
        '
        'Ex_Glazed15
        '
        Me.Ex_Glazed15.Image = CType(resources.GetObject("Ex_Glazed15.Image"), System.Drawing.Image)
        Me.Ex_Glazed15.Location = New System.Drawing.Point(417, 67)
        Me.Ex_Glazed15.Name = "Ex_Glazed15"
        Me.Ex_Glazed15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed15.TabIndex = 27
        Me.Ex_Glazed15.TabStop = False
        Me.Ex_Glazed15.Tag = "1"
        '
        'Ex_Glazed13
        '
        Me.Ex_Glazed13.Image = CType(resources.GetObject("Ex_Glazed13.Image"), System.Drawing.Image)
        Me.Ex_Glazed13.Location = New System.Drawing.Point(149, 67)
        Me.Ex_Glazed13.Name = "Ex_Glazed13"
        Me.Ex_Glazed13.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed13.TabIndex = 25
        Me.Ex_Glazed13.TabStop = False
        Me.Ex_Glazed13.Tag = "1"
        '
        'Ex_Glazed11
        '
        Me.Ex_Glazed11.Image = CType(resources.GetObject("Ex_Glazed11.Image"), System.Drawing.Image)
        Me.Ex_Glazed11.Location = New System.Drawing.Point(15, 67)
        Me.Ex_Glazed11.Name = "Ex_Glazed11"
        Me.Ex_Glazed11.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed11.TabIndex = 23
        Me.Ex_Glazed11.TabStop = False
        Me.Ex_Glazed11.Tag = "1"
        '
        'Ex_Glazed17
        '
        Me.Ex_Glazed17.Image = CType(resources.GetObject("Ex_Glazed17.Image"), System.Drawing.Image)
        Me.Ex_Glazed17.Location = New System.Drawing.Point(283, 67)
        Me.Ex_Glazed17.Name = "Ex_Glazed17"
        Me.Ex_Glazed17.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed17.TabIndex = 29
        Me.Ex_Glazed17.TabStop = False
        Me.Ex_Glazed17.Tag = "1"
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(417, 38)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(74, 26)
        Me.Label63.TabIndex = 71
        Me.Label63.Text = "Square Portal      (TAGD3)"
        Me.Label63.Visible = False
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Location = New System.Drawing.Point(417, 233)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(38, 13)
        Me.Label95.TabIndex = 60
        Me.Label95.Text = "30""  H"
        Me.Label95.Visible = False
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Location = New System.Drawing.Point(417, 114)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(35, 13)
        Me.Label89.TabIndex = 32
        Me.Label89.Text = "15"" H"
        Me.Label89.Visible = False
        '
        'Ex_Glazed20
        '
        Me.Ex_Glazed20.Image = CType(resources.GetObject("Ex_Glazed20.Image"), System.Drawing.Image)
        Me.Ex_Glazed20.Location = New System.Drawing.Point(417, 140)
        Me.Ex_Glazed20.Name = "Ex_Glazed20"
        Me.Ex_Glazed20.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Glazed20.TabIndex = 59
        Me.Ex_Glazed20.TabStop = False
        Me.Ex_Glazed20.Tag = "2"
        Me.Ex_Glazed20.Visible = False
        '
        'Ex_Glazed19
        '
        Me.Ex_Glazed19.Image = CType(resources.GetObject("Ex_Glazed19.Image"), System.Drawing.Image)
        Me.Ex_Glazed19.Location = New System.Drawing.Point(417, 67)
        Me.Ex_Glazed19.Name = "Ex_Glazed19"
        Me.Ex_Glazed19.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed19.TabIndex = 31
        Me.Ex_Glazed19.TabStop = False
        Me.Ex_Glazed19.Tag = "1"
        Me.Ex_Glazed19.Visible = False
        '
        'TabPage22
        '
        Me.TabPage22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage22.Controls.Add(Me.Label148)
        Me.TabPage22.Controls.Add(Me.Label107)
        Me.TabPage22.Controls.Add(Me.Label48)
        Me.TabPage22.Controls.Add(Me.Ex_Open2)
        Me.TabPage22.Controls.Add(Me.Ex_Open1)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(284, 349)
        Me.TabPage22.TabIndex = 2
        Me.TabPage22.Text = "Open"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(63, 9)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(156, 13)
        Me.Label148.TabIndex = 49
        Me.Label148.Text = "Architectural Perforated (TARP)"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Location = New System.Drawing.Point(53, 224)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(38, 13)
        Me.Label107.TabIndex = 42
        Me.Label107.Text = "30""  H"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Location = New System.Drawing.Point(53, 78)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(38, 13)
        Me.Label48.TabIndex = 24
        Me.Label48.Text = "15""  H"
        '
        'Ex_Open2
        '
        Me.Ex_Open2.Image = CType(resources.GetObject("Ex_Open2.Image"), System.Drawing.Image)
        Me.Ex_Open2.Location = New System.Drawing.Point(15, 132)
        Me.Ex_Open2.Name = "Ex_Open2"
        Me.Ex_Open2.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Open2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Open2.TabIndex = 41
        Me.Ex_Open2.TabStop = False
        Me.Ex_Open2.Tag = "2"
        '
        'Ex_Open1
        '
        Me.Ex_Open1.Image = CType(resources.GetObject("Ex_Open1.Image"), System.Drawing.Image)
        Me.Ex_Open1.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Open1.Name = "Ex_Open1"
        Me.Ex_Open1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Open1.TabIndex = 23
        Me.Ex_Open1.TabStop = False
        Me.Ex_Open1.Tag = "1"
        '
        'Tab_Page0
        '
        Me.Tab_Page0.Controls.Add(Me.TabPage21)
        Me.Tab_Page0.Controls.Add(Me.TabPage2)
        Me.Tab_Page0.Location = New System.Drawing.Point(381, 64)
        Me.Tab_Page0.Name = "Tab_Page0"
        Me.Tab_Page0.Padding = New System.Drawing.Point(30, 3)
        Me.Tab_Page0.SelectedIndex = 0
        Me.Tab_Page0.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page0.TabIndex = 54
        Me.Tab_Page0.TabStop = False
        Me.Tab_Page0.Tag = "0"
        '
        'TabPage21
        '
        Me.TabPage21.AutoScroll = True
        Me.TabPage21.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage21.BackColor = System.Drawing.Color.White
        Me.TabPage21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage21.Controls.Add(Me.Label153)
        Me.TabPage21.Controls.Add(Me.Label29)
        Me.TabPage21.Controls.Add(Me.Ex_wood6)
        Me.TabPage21.Controls.Add(Me.Label28)
        Me.TabPage21.Controls.Add(Me.Ex_wood5)
        Me.TabPage21.Controls.Add(Me.Label24)
        Me.TabPage21.Controls.Add(Me.Ex_wood4)
        Me.TabPage21.Controls.Add(Me.Label23)
        Me.TabPage21.Controls.Add(Me.Ex_wood3)
        Me.TabPage21.Controls.Add(Me.Label7)
        Me.TabPage21.Controls.Add(Me.Ex_wood2)
        Me.TabPage21.Controls.Add(Me.Label11)
        Me.TabPage21.Controls.Add(Me.Ex_wood1)
        Me.TabPage21.Controls.Add(Me.Label17)
        Me.TabPage21.Controls.Add(Me.Ex_wood0)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(284, 349)
        Me.TabPage21.TabIndex = 0
        Me.TabPage21.Text = "Wood Elements"
        Me.TabPage21.ToolTipText = "Flintwood Elements"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(109, 9)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(65, 13)
        Me.Label153.TabIndex = 46
        Me.Label153.Text = "Wood (TFE)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(455, 258)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 13)
        Me.Label29.TabIndex = 40
        Me.Label29.Text = "75""  H"
        '
        'Ex_wood6
        '
        Me.Ex_wood6.Image = CType(resources.GetObject("Ex_wood6.Image"), System.Drawing.Image)
        Me.Ex_wood6.Location = New System.Drawing.Point(417, 31)
        Me.Ex_wood6.Name = "Ex_wood6"
        Me.Ex_wood6.Size = New System.Drawing.Size(115, 225)
        Me.Ex_wood6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_wood6.TabIndex = 39
        Me.Ex_wood6.TabStop = False
        Me.Ex_wood6.Tag = "6"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(321, 214)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 13)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "60""  H"
        '
        'Ex_wood5
        '
        Me.Ex_wood5.Image = CType(resources.GetObject("Ex_wood5.Image"), System.Drawing.Image)
        Me.Ex_wood5.Location = New System.Drawing.Point(283, 31)
        Me.Ex_wood5.Name = "Ex_wood5"
        Me.Ex_wood5.Size = New System.Drawing.Size(115, 180)
        Me.Ex_wood5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_wood5.TabIndex = 37
        Me.Ex_wood5.TabStop = False
        Me.Ex_wood5.Tag = "5"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(187, 308)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(38, 13)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "45""  H"
        '
        'Ex_wood4
        '
        Me.Ex_wood4.Image = CType(resources.GetObject("Ex_wood4.Image"), System.Drawing.Image)
        Me.Ex_wood4.Location = New System.Drawing.Point(149, 169)
        Me.Ex_wood4.Name = "Ex_wood4"
        Me.Ex_wood4.Size = New System.Drawing.Size(115, 135)
        Me.Ex_wood4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_wood4.TabIndex = 35
        Me.Ex_wood4.TabStop = False
        Me.Ex_wood4.Tag = "4"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(187, 139)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 13)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "36""  H"
        '
        'Ex_wood3
        '
        Me.Ex_wood3.Image = CType(resources.GetObject("Ex_wood3.Image"), System.Drawing.Image)
        Me.Ex_wood3.Location = New System.Drawing.Point(149, 31)
        Me.Ex_wood3.Name = "Ex_wood3"
        Me.Ex_wood3.Size = New System.Drawing.Size(115, 108)
        Me.Ex_wood3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_wood3.TabIndex = 33
        Me.Ex_wood3.TabStop = False
        Me.Ex_wood3.Tag = "3"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(53, 308)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "30""  H"
        '
        'Ex_wood2
        '
        Me.Ex_wood2.Image = CType(resources.GetObject("Ex_wood2.Image"), System.Drawing.Image)
        Me.Ex_wood2.Location = New System.Drawing.Point(15, 214)
        Me.Ex_wood2.Name = "Ex_wood2"
        Me.Ex_wood2.Size = New System.Drawing.Size(115, 90)
        Me.Ex_wood2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_wood2.TabIndex = 31
        Me.Ex_wood2.TabStop = False
        Me.Ex_wood2.Tag = "2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(53, 155)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "15""  H"
        '
        'Ex_wood1
        '
        Me.Ex_wood1.Image = CType(resources.GetObject("Ex_wood1.Image"), System.Drawing.Image)
        Me.Ex_wood1.Location = New System.Drawing.Point(15, 109)
        Me.Ex_wood1.Name = "Ex_wood1"
        Me.Ex_wood1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_wood1.TabIndex = 29
        Me.Ex_wood1.TabStop = False
        Me.Ex_wood1.Tag = "1"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(55, 52)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 13)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "6""  H "
        '
        'Ex_wood0
        '
        Me.Ex_wood0.Image = CType(resources.GetObject("Ex_wood0.Image"), System.Drawing.Image)
        Me.Ex_wood0.Location = New System.Drawing.Point(15, 31)
        Me.Ex_wood0.Name = "Ex_wood0"
        Me.Ex_wood0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_wood0.TabIndex = 27
        Me.Ex_wood0.TabStop = False
        Me.Ex_wood0.Tag = "0"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.Label154)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate6)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate5)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate4)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate3)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate2)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate1)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate0)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(284, 349)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Laminate Elements"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(102, 9)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(79, 13)
        Me.Label154.TabIndex = 56
        Me.Label154.Text = "Laminate (TLE)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(455, 258)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(38, 13)
        Me.Label31.TabIndex = 54
        Me.Label31.Text = "75""  H"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(321, 214)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 13)
        Me.Label32.TabIndex = 52
        Me.Label32.Text = "60""  H"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(187, 308)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(38, 13)
        Me.Label33.TabIndex = 50
        Me.Label33.Text = "45""  H"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(187, 139)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(38, 13)
        Me.Label34.TabIndex = 48
        Me.Label34.Text = "36""  H"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Location = New System.Drawing.Point(53, 308)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(38, 13)
        Me.Label35.TabIndex = 46
        Me.Label35.Text = "30""  H"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Location = New System.Drawing.Point(53, 155)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(38, 13)
        Me.Label36.TabIndex = 44
        Me.Label36.Text = "15""  H"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(55, 52)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(35, 13)
        Me.Label42.TabIndex = 42
        Me.Label42.Text = "6""  H "
        '
        'Ex_Laminate6
        '
        Me.Ex_Laminate6.Image = CType(resources.GetObject("Ex_Laminate6.Image"), System.Drawing.Image)
        Me.Ex_Laminate6.Location = New System.Drawing.Point(417, 31)
        Me.Ex_Laminate6.Name = "Ex_Laminate6"
        Me.Ex_Laminate6.Size = New System.Drawing.Size(115, 225)
        Me.Ex_Laminate6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Laminate6.TabIndex = 53
        Me.Ex_Laminate6.TabStop = False
        Me.Ex_Laminate6.Tag = "6"
        '
        'Ex_Laminate5
        '
        Me.Ex_Laminate5.Image = CType(resources.GetObject("Ex_Laminate5.Image"), System.Drawing.Image)
        Me.Ex_Laminate5.Location = New System.Drawing.Point(283, 31)
        Me.Ex_Laminate5.Name = "Ex_Laminate5"
        Me.Ex_Laminate5.Size = New System.Drawing.Size(115, 180)
        Me.Ex_Laminate5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Laminate5.TabIndex = 51
        Me.Ex_Laminate5.TabStop = False
        Me.Ex_Laminate5.Tag = "5"
        '
        'Ex_Laminate4
        '
        Me.Ex_Laminate4.Image = CType(resources.GetObject("Ex_Laminate4.Image"), System.Drawing.Image)
        Me.Ex_Laminate4.Location = New System.Drawing.Point(149, 169)
        Me.Ex_Laminate4.Name = "Ex_Laminate4"
        Me.Ex_Laminate4.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Laminate4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Laminate4.TabIndex = 49
        Me.Ex_Laminate4.TabStop = False
        Me.Ex_Laminate4.Tag = "4"
        '
        'Ex_Laminate3
        '
        Me.Ex_Laminate3.Image = CType(resources.GetObject("Ex_Laminate3.Image"), System.Drawing.Image)
        Me.Ex_Laminate3.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Laminate3.Name = "Ex_Laminate3"
        Me.Ex_Laminate3.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Laminate3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Laminate3.TabIndex = 47
        Me.Ex_Laminate3.TabStop = False
        Me.Ex_Laminate3.Tag = "3"
        '
        'Ex_Laminate2
        '
        Me.Ex_Laminate2.Image = CType(resources.GetObject("Ex_Laminate2.Image"), System.Drawing.Image)
        Me.Ex_Laminate2.Location = New System.Drawing.Point(15, 214)
        Me.Ex_Laminate2.Name = "Ex_Laminate2"
        Me.Ex_Laminate2.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Laminate2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Laminate2.TabIndex = 45
        Me.Ex_Laminate2.TabStop = False
        Me.Ex_Laminate2.Tag = "2"
        '
        'Ex_Laminate1
        '
        Me.Ex_Laminate1.Image = CType(resources.GetObject("Ex_Laminate1.Image"), System.Drawing.Image)
        Me.Ex_Laminate1.Location = New System.Drawing.Point(15, 109)
        Me.Ex_Laminate1.Name = "Ex_Laminate1"
        Me.Ex_Laminate1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Laminate1.TabIndex = 43
        Me.Ex_Laminate1.TabStop = False
        Me.Ex_Laminate1.Tag = "1"
        '
        'Ex_Laminate0
        '
        Me.Ex_Laminate0.Image = CType(resources.GetObject("Ex_Laminate0.Image"), System.Drawing.Image)
        Me.Ex_Laminate0.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Laminate0.Name = "Ex_Laminate0"
        Me.Ex_Laminate0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Laminate0.TabIndex = 41
        Me.Ex_Laminate0.TabStop = False
        Me.Ex_Laminate0.Tag = "0"
        '
        'Tab_Page2
        '
        Me.Tab_Page2.Controls.Add(Me.TabPage14)
        Me.Tab_Page2.Location = New System.Drawing.Point(381, 64)
        Me.Tab_Page2.Name = "Tab_Page2"
        Me.Tab_Page2.Padding = New System.Drawing.Point(93, 3)
        Me.Tab_Page2.SelectedIndex = 0
        Me.Tab_Page2.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page2.TabIndex = 51
        Me.Tab_Page2.TabStop = False
        Me.Tab_Page2.Tag = "2"
        '
        'TabPage14
        '
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage14.Controls.Add(Me.Label155)
        Me.TabPage14.Controls.Add(Me.Label30)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory1)
        Me.TabPage14.Controls.Add(Me.Label37)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory0)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(284, 349)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "Accessory Elements"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(98, 9)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(86, 13)
        Me.Label155.TabIndex = 47
        Me.Label155.Text = "Accessory (TAE)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(53, 155)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(38, 13)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "15""  H"
        '
        'Ex_Accessory1
        '
        Me.Ex_Accessory1.Image = CType(resources.GetObject("Ex_Accessory1.Image"), System.Drawing.Image)
        Me.Ex_Accessory1.Location = New System.Drawing.Point(15, 109)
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
        Me.Label37.Location = New System.Drawing.Point(53, 52)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(35, 13)
        Me.Label37.TabIndex = 24
        Me.Label37.Text = "6""  H "
        '
        'Ex_Accessory0
        '
        Me.Ex_Accessory0.Image = CType(resources.GetObject("Ex_Accessory0.Image"), System.Drawing.Image)
        Me.Ex_Accessory0.Location = New System.Drawing.Point(15, 31)
        Me.Ex_Accessory0.Name = "Ex_Accessory0"
        Me.Ex_Accessory0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Accessory0.TabIndex = 23
        Me.Ex_Accessory0.TabStop = False
        Me.Ex_Accessory0.Tag = "0"
        '
        'Tab_Page3
        '
        Me.Tab_Page3.Controls.Add(Me.TabPage18)
        Me.Tab_Page3.Location = New System.Drawing.Point(381, 64)
        Me.Tab_Page3.Name = "Tab_Page3"
        Me.Tab_Page3.Padding = New System.Drawing.Point(90, 3)
        Me.Tab_Page3.SelectedIndex = 0
        Me.Tab_Page3.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page3.TabIndex = 52
        Me.Tab_Page3.TabStop = False
        Me.Tab_Page3.Tag = "3"
        '
        'TabPage18
        '
        Me.TabPage18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage18.Controls.Add(Me.Label159)
        Me.TabPage18.Controls.Add(Me.Label171)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard4)
        Me.TabPage18.Controls.Add(Me.Label172)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard3)
        Me.TabPage18.Controls.Add(Me.Label169)
        Me.TabPage18.Controls.Add(Me.Label18)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard2)
        Me.TabPage18.Controls.Add(Me.Label19)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard1)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(284, 349)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Whiteboard  Elements"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(158, 40)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(102, 13)
        Me.Label159.TabIndex = 53
        Me.Label159.Text = "With Tray (TWENT)"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Location = New System.Drawing.Point(187, 253)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(38, 13)
        Me.Label171.TabIndex = 52
        Me.Label171.Text = "30""  H"
        '
        'Ex_Whiteboard4
        '
        Me.Ex_Whiteboard4.Image = CType(resources.GetObject("Ex_Whiteboard4.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard4.Location = New System.Drawing.Point(149, 160)
        Me.Ex_Whiteboard4.Name = "Ex_Whiteboard4"
        Me.Ex_Whiteboard4.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Whiteboard4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Whiteboard4.TabIndex = 51
        Me.Ex_Whiteboard4.TabStop = False
        Me.Ex_Whiteboard4.Tag = "2"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Location = New System.Drawing.Point(187, 115)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(38, 13)
        Me.Label172.TabIndex = 50
        Me.Label172.Text = "15""  H"
        '
        'Ex_Whiteboard3
        '
        Me.Ex_Whiteboard3.Image = CType(resources.GetObject("Ex_Whiteboard3.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard3.Location = New System.Drawing.Point(149, 67)
        Me.Ex_Whiteboard3.Name = "Ex_Whiteboard3"
        Me.Ex_Whiteboard3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Whiteboard3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Whiteboard3.TabIndex = 49
        Me.Ex_Whiteboard3.TabStop = False
        Me.Ex_Whiteboard3.Tag = "1"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(24, 40)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(97, 13)
        Me.Label169.TabIndex = 48
        Me.Label169.Text = "NO Tray (TWENN)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(53, 253)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "30""  H"
        '
        'Ex_Whiteboard2
        '
        Me.Ex_Whiteboard2.Image = CType(resources.GetObject("Ex_Whiteboard2.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard2.Location = New System.Drawing.Point(15, 160)
        Me.Ex_Whiteboard2.Name = "Ex_Whiteboard2"
        Me.Ex_Whiteboard2.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Whiteboard2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Whiteboard2.TabIndex = 31
        Me.Ex_Whiteboard2.TabStop = False
        Me.Ex_Whiteboard2.Tag = "2"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(53, 115)
        Me.Label19.Name = "Label19"
    End Sub

End Class
