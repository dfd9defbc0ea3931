Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.Label33.Text = "Symmetric Architectural Glazed Elements (MKEGW)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(52, 311)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(47, 13)
        Me.Label38.TabIndex = 65
        Me.Label38.Text = "76cm  H"
        '
        'Ex_ArchGlazedSymmetric30
        '
        Me.Ex_ArchGlazedSymmetric30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedSymmetric30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedSymmetric30.Image = CType(resources.GetObject("Ex_ArchGlazedSymmetric30.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedSymmetric30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_ArchGlazedSymmetric30.Name = "Ex_ArchGlazedSymmetric30"
        Me.Ex_ArchGlazedSymmetric30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_ArchGlazedSymmetric30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedSymmetric30.TabIndex = 64
        Me.Ex_ArchGlazedSymmetric30.TabStop = False
        Me.Ex_ArchGlazedSymmetric30.Tag = "8"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(52, 195)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(47, 13)
        Me.Label39.TabIndex = 63
        Me.Label39.Text = "61cm  H"
        '
        'Ex_ArchGlazedSymmetric24
        '
        Me.Ex_ArchGlazedSymmetric24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedSymmetric24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedSymmetric24.Image = CType(resources.GetObject("Ex_ArchGlazedSymmetric24.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedSymmetric24.Location = New System.Drawing.Point(18, 119)
        Me.Ex_ArchGlazedSymmetric24.Name = "Ex_ArchGlazedSymmetric24"
        Me.Ex_ArchGlazedSymmetric24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_ArchGlazedSymmetric24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedSymmetric24.TabIndex = 62
        Me.Ex_ArchGlazedSymmetric24.TabStop = False
        Me.Ex_ArchGlazedSymmetric24.Tag = "6"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(52, 95)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(47, 13)
        Me.Label40.TabIndex = 61
        Me.Label40.Text = "38cm  H"
        '
        'Ex_ArchGlazedSymmetric15
        '
        Me.Ex_ArchGlazedSymmetric15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedSymmetric15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedSymmetric15.Image = CType(resources.GetObject("Ex_ArchGlazedSymmetric15.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedSymmetric15.Location = New System.Drawing.Point(18, 50)
        Me.Ex_ArchGlazedSymmetric15.Name = "Ex_ArchGlazedSymmetric15"
        Me.Ex_ArchGlazedSymmetric15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_ArchGlazedSymmetric15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedSymmetric15.TabIndex = 60
        Me.Ex_ArchGlazedSymmetric15.TabStop = False
        Me.Ex_ArchGlazedSymmetric15.Tag = "3"
        '
        'TabPage27
        '
        Me.TabPage27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage27.Controls.Add(Me.Ex_ArchGlazedCorridor15)
        Me.TabPage27.Controls.Add(Me.Ex_ArchGlazedCorridor30)
        Me.TabPage27.Controls.Add(Me.Label96)
        Me.TabPage27.Controls.Add(Me.Label95)
        Me.TabPage27.Controls.Add(Me.Label98)
        Me.TabPage27.Controls.Add(Me.Label99)
        Me.TabPage27.Controls.Add(Me.Ex_ArchGlazedCorridor24)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Size = New System.Drawing.Size(285, 349)
        Me.TabPage27.TabIndex = 2
        Me.TabPage27.Text = "MKEGCW"
        Me.TabPage27.ToolTipText = "Symmetric Architectural Glazed Elements - Corridor Width (M(KEGCW)"
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'Ex_ArchGlazedCorridor15
        '
        Me.Ex_ArchGlazedCorridor15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedCorridor15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedCorridor15.Image = CType(resources.GetObject("Ex_ArchGlazedCorridor15.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedCorridor15.Location = New System.Drawing.Point(18, 50)
        Me.Ex_ArchGlazedCorridor15.Name = "Ex_ArchGlazedCorridor15"
        Me.Ex_ArchGlazedCorridor15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_ArchGlazedCorridor15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedCorridor15.TabIndex = 69
        Me.Ex_ArchGlazedCorridor15.TabStop = False
        Me.Ex_ArchGlazedCorridor15.Tag = "3"
        '
        'Ex_ArchGlazedCorridor30
        '
        Me.Ex_ArchGlazedCorridor30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedCorridor30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedCorridor30.Image = CType(resources.GetObject("Ex_ArchGlazedCorridor30.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedCorridor30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_ArchGlazedCorridor30.Name = "Ex_ArchGlazedCorridor30"
        Me.Ex_ArchGlazedCorridor30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_ArchGlazedCorridor30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedCorridor30.TabIndex = 73
        Me.Ex_ArchGlazedCorridor30.TabStop = False
        Me.Ex_ArchGlazedCorridor30.Tag = "8"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Location = New System.Drawing.Point(52, 311)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(47, 13)
        Me.Label96.TabIndex = 74
        Me.Label96.Text = "76cm  H"
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Location = New System.Drawing.Point(38, 7)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(206, 29)
        Me.Label95.TabIndex = 75
        Me.Label95.Text = "Symmetric Architectural Glazed Elements -            Corridor Width (M(KEGCW)"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Location = New System.Drawing.Point(52, 195)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(47, 13)
        Me.Label98.TabIndex = 72
        Me.Label98.Text = "61cm  H"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Location = New System.Drawing.Point(52, 95)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(47, 13)
        Me.Label99.TabIndex = 70
        Me.Label99.Text = "38cm  H"
        '
        'Ex_ArchGlazedCorridor24
        '
        Me.Ex_ArchGlazedCorridor24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazedCorridor24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazedCorridor24.Image = CType(resources.GetObject("Ex_ArchGlazedCorridor24.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazedCorridor24.Location = New System.Drawing.Point(18, 119)
        Me.Ex_ArchGlazedCorridor24.Name = "Ex_ArchGlazedCorridor24"
        Me.Ex_ArchGlazedCorridor24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_ArchGlazedCorridor24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazedCorridor24.TabIndex = 71
        Me.Ex_ArchGlazedCorridor24.TabStop = False
        Me.Ex_ArchGlazedCorridor24.Tag = "6"
        '
        'Tab_Page6
        '
        Me.Tab_Page6.Controls.Add(Me.KPO)
        Me.Tab_Page6.Location = New System.Drawing.Point(376, 62)
        Me.Tab_Page6.Name = "Tab_Page6"
        Me.Tab_Page6.Padding = New System.Drawing.Point(100, 3)
        Me.Tab_Page6.SelectedIndex = 0
        Me.Tab_Page6.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page6.TabIndex = 70
        Me.Tab_Page6.TabStop = False
        Me.Tab_Page6.Tag = "6"
        '
        'Tab_Page5
        '
        Me.Tab_Page5.Controls.Add(Me.tbstandard)
        Me.Tab_Page5.Controls.Add(Me.tbSemi_Seg)
        Me.Tab_Page5.Controls.Add(Me.tbSegmented)
        Me.Tab_Page5.Location = New System.Drawing.Point(376, 62)
        Me.Tab_Page5.Name = "Tab_Page5"
        Me.Tab_Page5.Padding = New System.Drawing.Point(18, 3)
        Me.Tab_Page5.SelectedIndex = 0
        Me.Tab_Page5.ShowToolTips = True
        Me.Tab_Page5.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page5.TabIndex = 69
        Me.Tab_Page5.TabStop = False
        Me.Tab_Page5.Tag = "5"
        '
        'tbstandard
        '
        Me.tbstandard.BackColor = System.Drawing.Color.White
        Me.tbstandard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbstandard.Controls.Add(Me.Ex_Standard4)
        Me.tbstandard.Controls.Add(Me.Label268)
        Me.tbstandard.Controls.Add(Me.Ex_Standard3)
        Me.tbstandard.Controls.Add(Me.Ex_Standard0)
        Me.tbstandard.Controls.Add(Me.Ex_Standard1)
        Me.tbstandard.Controls.Add(Me.Ex_Standard2)
        Me.tbstandard.Controls.Add(Me.PanelOptions1)
        Me.tbstandard.Controls.Add(Me._lblComm_20)
        Me.tbstandard.Controls.Add(Me._lblComm_17)
        Me.tbstandard.Controls.Add(Me._lblComm_18)
        Me.tbstandard.Controls.Add(Me._lblComm_3)
        Me.tbstandard.Controls.Add(Me.Label108)
        Me.tbstandard.Location = New System.Drawing.Point(4, 22)
        Me.tbstandard.Name = "tbstandard"
        Me.tbstandard.Padding = New System.Windows.Forms.Padding(3)
        Me.tbstandard.Size = New System.Drawing.Size(285, 349)
        Me.tbstandard.TabIndex = 0
        Me.tbstandard.Text = "Standard"
        Me.tbstandard.ToolTipText = "Standard Panels (MKPUT / MKPWT)"
        '
        'Ex_Standard4
        '
        Me.Ex_Standard4.Location = New System.Drawing.Point(51, 111)
        Me.Ex_Standard4.Name = "Ex_Standard4"
        Me.Ex_Standard4.Size = New System.Drawing.Size(56, 40)
        Me.Ex_Standard4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Standard4.TabIndex = 83
        Me.Ex_Standard4.TabStop = False
        Me.Ex_Standard4.Tag = "4"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.BackColor = System.Drawing.Color.Transparent
        Me.Label268.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label268.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label268.Location = New System.Drawing.Point(56, 154)
        Me.Label268.Name = "Label268"
        Me.Label268.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label268.Size = New System.Drawing.Size(46, 14)
        Me.Label268.TabIndex = 82
        Me.Label268.Text = "76cm  H"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_Standard3
        '
        Me.Ex_Standard3.Location = New System.Drawing.Point(175, 200)
        Me.Ex_Standard3.Name = "Ex_Standard3"
        Me.Ex_Standard3.Size = New System.Drawing.Size(56, 103)
        Me.Ex_Standard3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Standard3.TabIndex = 62
        Me.Ex_Standard3.TabStop = False
        Me.Ex_Standard3.Tag = "3"
        '
        'Ex_Standard0
        '
        Me.Ex_Standard0.Location = New System.Drawing.Point(113, 96)
        Me.Ex_Standard0.Name = "Ex_Standard0"
        Me.Ex_Standard0.Size = New System.Drawing.Size(56, 55)
        Me.Ex_Standard0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Standard0.TabIndex = 59
        Me.Ex_Standard0.TabStop = False
        Me.Ex_Standard0.Tag = "0"
        '
        'Ex_Standard1
        '
        Me.Ex_Standard1.Location = New System.Drawing.Point(175, 81)
        Me.Ex_Standard1.Name = "Ex_Standard1"
        Me.Ex_Standard1.Size = New System.Drawing.Size(56, 70)
        Me.Ex_Standard1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Standard1.TabIndex = 58
        Me.Ex_Standard1.TabStop = False
        Me.Ex_Standard1.Tag = "1"
        '
        'Ex_Standard2
        '
        Me.Ex_Standard2.Location = New System.Drawing.Point(113, 223)
        Me.Ex_Standard2.Name = "Ex_Standard2"
        Me.Ex_Standard2.Size = New System.Drawing.Size(56, 80)
        Me.Ex_Standard2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Standard2.TabIndex = 57
        Me.Ex_Standard2.TabStop = False
        Me.Ex_Standard2.Tag = "2"
        '
        'PanelOptions1
        '
        Me.PanelOptions1.Location = New System.Drawing.Point(266, 0)
        Me.PanelOptions1.Name = "PanelOptions1"
        Me.PanelOptions1.Size = New System.Drawing.Size(17, 16)
        Me.PanelOptions1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PanelOptions1.TabIndex = 56
        Me.PanelOptions1.TabStop = False
        Me.PanelOptions1.Tag = "1"
        '
        '_lblComm_20
        '
        Me._lblComm_20.AutoSize = True
        Me._lblComm_20.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_20.Location = New System.Drawing.Point(179, 305)
        Me._lblComm_20.Name = "_lblComm_20"
        Me._lblComm_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_20.Size = New System.Drawing.Size(49, 14)
        Me._lblComm_20.TabIndex = 46
        Me._lblComm_20.Text = "167cm H"
        Me._lblComm_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblComm_17
        '
        Me._lblComm_17.AutoSize = True
        Me._lblComm_17.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_17.Location = New System.Drawing.Point(177, 154)
        Me._lblComm_17.Name = "_lblComm_17"
        Me._lblComm_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_17.Size = New System.Drawing.Size(52, 14)
        Me._lblComm_17.TabIndex = 45
        Me._lblComm_17.Text = "106cm  H"
        Me._lblComm_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblComm_18
        '
        Me._lblComm_18.AutoSize = True
        Me._lblComm_18.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_18.Location = New System.Drawing.Point(115, 305)
        Me._lblComm_18.Name = "_lblComm_18"
        Me._lblComm_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_18.Size = New System.Drawing.Size(52, 14)
        Me._lblComm_18.TabIndex = 44
        Me._lblComm_18.Text = "130cm  H"
        Me._lblComm_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblComm_3
        '
        Me._lblComm_3.AutoSize = True
        Me._lblComm_3.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_3.Location = New System.Drawing.Point(118, 154)
        Me._lblComm_3.Name = "_lblComm_3"
        Me._lblComm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_3.Size = New System.Drawing.Size(46, 14)
        Me._lblComm_3.TabIndex = 42
        Me._lblComm_3.Text = "91cm  H"
        Me._lblComm_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(53, 7)
        Me.Label108.Name = "Label108"
        Me.Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label108.Size = New System.Drawing.Size(177, 14)
        Me.Label108.TabIndex = 81
        Me.Label108.Text = "Standard Panels (MKPUT / MKPWT)"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbSemi_Seg
        '
        Me.tbSemi_Seg.BackColor = System.Drawing.Color.White
        Me.tbSemi_Seg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSemi_Seg.Controls.Add(Me.Paneloptions3)
        Me.tbSemi_Seg.Controls.Add(Me.Ex_Semi_Segmented3)
        Me.tbSemi_Seg.Controls.Add(Me.Label101)
        Me.tbSemi_Seg.Controls.Add(Me.Label106)
        Me.tbSemi_Seg.Location = New System.Drawing.Point(4, 22)
        Me.tbSemi_Seg.Name = "tbSemi_Seg"
        Me.tbSemi_Seg.Size = New System.Drawing.Size(285, 349)
        Me.tbSemi_Seg.TabIndex = 1
        Me.tbSemi_Seg.Text = "Semi-Segmented"
        Me.tbSemi_Seg.ToolTipText = "Semi-Segmented Panels (MKPUS / MKPWS)"
        '
        'Paneloptions3
        '
        Me.Paneloptions3.Location = New System.Drawing.Point(266, 0)
        Me.Paneloptions3.Name = "Paneloptions3"
        Me.Paneloptions3.Size = New System.Drawing.Size(17, 16)
        Me.Paneloptions3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Paneloptions3.TabIndex = 79
        Me.Paneloptions3.TabStop = False
        Me.Paneloptions3.Tag = "3"
        '
        'Ex_Semi_Segmented3
        '
        Me.Ex_Semi_Segmented3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_Semi_Segmented3.Location = New System.Drawing.Point(113, 114)
        Me.Ex_Semi_Segmented3.Name = "Ex_Semi_Segmented3"
        Me.Ex_Semi_Segmented3.Size = New System.Drawing.Size(56, 103)
        Me.Ex_Semi_Segmented3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Semi_Segmented3.TabIndex = 76
        Me.Ex_Semi_Segmented3.TabStop = False
        Me.Ex_Semi_Segmented3.Tag = "3"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(115, 218)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(52, 14)
        Me.Label101.TabIndex = 67
        Me.Label101.Text = "167cm  H"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label106.Location = New System.Drawing.Point(33, 7)
        Me.Label106.Name = "Label106"
        Me.Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label106.Size = New System.Drawing.Size(216, 14)
        Me.Label106.TabIndex = 80
        Me.Label106.Text = "Semi-Segmented Panels (MKPUS / MKPWS)"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbSegmented
        '
        Me.tbSegmented.BackColor = System.Drawing.Color.White
        Me.tbSegmented.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSegmented.Controls.Add(Me.Ex_Segmented4)
        Me.tbSegmented.Controls.Add(Me.Label252)
        Me.tbSegmented.Controls.Add(Me.Paneloptions0)
        Me.tbSegmented.Controls.Add(Me.Label102)
        Me.tbSegmented.Controls.Add(Me.Ex_Segmented2)
        Me.tbSegmented.Controls.Add(Me.Ex_Segmented3)
        Me.tbSegmented.Controls.Add(Me.Ex_Segmented0)
        Me.tbSegmented.Controls.Add(Me.Ex_Segmented1)
        Me.tbSegmented.Controls.Add(Me.Label104)
        Me.tbSegmented.Controls.Add(Me.Label105)
        Me.tbSegmented.Controls.Add(Me.Label107)
        Me.tbSegmented.Controls.Add(Me.Label97)
        Me.tbSegmented.Location = New System.Drawing.Point(4, 22)
        Me.tbSegmented.Name = "tbSegmented"
        Me.tbSegmented.Size = New System.Drawing.Size(285, 349)
        Me.tbSegmented.TabIndex = 2
        Me.tbSegmented.Text = "Segmented"
        Me.tbSegmented.ToolTipText = "Segmented Panels (MKPUC / MKPWC)"
        '
        'Ex_Segmented4
        '
        Me.Ex_Segmented4.Location = New System.Drawing.Point(51, 111)
        Me.Ex_Segmented4.Name = "Ex_Segmented4"
        Me.Ex_Segmented4.Size = New System.Drawing.Size(56, 40)
        Me.Ex_Segmented4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Segmented4.TabIndex = 92
        Me.Ex_Segmented4.TabStop = False
        Me.Ex_Segmented4.Tag = "4"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.BackColor = System.Drawing.Color.Transparent
        Me.Label252.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label252.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label252.Location = New System.Drawing.Point(56, 154)
        Me.Label252.Name = "Label252"
        Me.Label252.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label252.Size = New System.Drawing.Size(46, 14)
        Me.Label252.TabIndex = 91
        Me.Label252.Text = "76cm  H"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Paneloptions0
        '
        Me.Paneloptions0.Location = New System.Drawing.Point(266, 0)
        Me.Paneloptions0.Name = "Paneloptions0"
        Me.Paneloptions0.Size = New System.Drawing.Size(17, 16)
        Me.Paneloptions0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Paneloptions0.TabIndex = 89
        Me.Paneloptions0.TabStop = False
        Me.Paneloptions0.Tag = "0"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Location = New System.Drawing.Point(179, 305)
        Me.Label102.Name = "Label102"
        Me.Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label102.Size = New System.Drawing.Size(49, 14)
        Me.Label102.TabIndex = 88
        Me.Label102.Text = "167cm H"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_Segmented2
        '
        Me.Ex_Segmented2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_Segmented2.Location = New System.Drawing.Point(113, 223)
        Me.Ex_Segmented2.Name = "Ex_Segmented2"
        Me.Ex_Segmented2.Size = New System.Drawing.Size(56, 80)
        Me.Ex_Segmented2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Segmented2.TabIndex = 87
        Me.Ex_Segmented2.TabStop = False
        Me.Ex_Segmented2.Tag = "2"
        '
        'Ex_Segmented3
        '
        Me.Ex_Segmented3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_Segmented3.Location = New System.Drawing.Point(175, 200)
        Me.Ex_Segmented3.Name = "Ex_Segmented3"
        Me.Ex_Segmented3.Size = New System.Drawing.Size(56, 103)
        Me.Ex_Segmented3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Segmented3.TabIndex = 86
        Me.Ex_Segmented3.TabStop = False
        Me.Ex_Segmented3.Tag = "3"
        '
        'Ex_Segmented0
        '
        Me.Ex_Segmented0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_Segmented0.Location = New System.Drawing.Point(113, 96)
        Me.Ex_Segmented0.Name = "Ex_Segmented0"
        Me.Ex_Segmented0.Size = New System.Drawing.Size(56, 55)
        Me.Ex_Segmented0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Segmented0.TabIndex = 85
        Me.Ex_Segmented0.TabStop = False
        Me.Ex_Segmented0.Tag = "0"
        '
        'Ex_Segmented1
        '
        Me.Ex_Segmented1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_Segmented1.Location = New System.Drawing.Point(175, 81)
        Me.Ex_Segmented1.Name = "Ex_Segmented1"
        Me.Ex_Segmented1.Size = New System.Drawing.Size(56, 70)
        Me.Ex_Segmented1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Segmented1.TabIndex = 84
        Me.Ex_Segmented1.TabStop = False
        Me.Ex_Segmented1.Tag = "1"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Location = New System.Drawing.Point(177, 154)
        Me.Label104.Name = "Label104"
        Me.Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label104.Size = New System.Drawing.Size(52, 14)
        Me.Label104.TabIndex = 83
        Me.Label104.Text = "106cm  H"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label105.Location = New System.Drawing.Point(115, 305)
        Me.Label105.Name = "Label105"
        Me.Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label105.Size = New System.Drawing.Size(52, 14)
        Me.Label105.TabIndex = 82
        Me.Label105.Text = "130cm  H"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label107.Location = New System.Drawing.Point(118, 154)
        Me.Label107.Name = "Label107"
        Me.Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label107.Size = New System.Drawing.Size(46, 14)
        Me.Label107.TabIndex = 81
        Me.Label107.Text = "91cm  H"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(47, 7)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(189, 14)
        Me.Label97.TabIndex = 90
        Me.Label97.Text = "Segmented Panels (MKPUC / MKPWC)"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tab_Page1
        '
        Me.Tab_Page1.Controls.Add(Me.Acoustic)
        Me.Tab_Page1.Controls.Add(Me.ASquare)
        Me.Tab_Page1.Location = New System.Drawing.Point(376, 62)
        Me.Tab_Page1.Name = "Tab_Page1"
        Me.Tab_Page1.Padding = New System.Drawing.Point(55, 3)
        Me.Tab_Page1.SelectedIndex = 0
        Me.Tab_Page1.ShowToolTips = True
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
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic12)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic10)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic8)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic6)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic5)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic2)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic3)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic1)
        Me.Acoustic.Controls.Add(Me.Ex_Acoustic0)
        Me.Acoustic.Controls.Add(Me.Label194)
        Me.Acoustic.Controls.Add(Me.Label192)
        Me.Acoustic.Controls.Add(Me.Label193)
        Me.Acoustic.Controls.Add(Me.Label9)
        Me.Acoustic.Controls.Add(Me.Label4)
        Me.Acoustic.Controls.Add(Me.Label24)
        Me.Acoustic.Controls.Add(Me.Label25)
        Me.Acoustic.Controls.Add(Me.Label23)
        Me.Acoustic.Controls.Add(Me.Label8)
        Me.Acoustic.Controls.Add(Me.Label2)
        Me.Acoustic.Location = New System.Drawing.Point(4, 22)
        Me.Acoustic.Name = "Acoustic"
        Me.Acoustic.Padding = New System.Windows.Forms.Padding(3)
        Me.Acoustic.Size = New System.Drawing.Size(285, 349)
        Me.Acoustic.TabIndex = 0
        Me.Acoustic.Text = "MKES"
        Me.Acoustic.ToolTipText = "Acoustic Elements (MKES)"
        '
        'Ex_Acoustic12
        '
        Me.Ex_Acoustic12.ACADColor = "999"
        Me.Ex_Acoustic12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic12.Caption = ""
        Me.Ex_Acoustic12.Complete = False
        Me.Ex_Acoustic12.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Acoustic12.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Acoustic12.Imported = False
        Me.Ex_Acoustic12.Index = 0
        Me.Ex_Acoustic12.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Acoustic12.Level = 0
        Me.Ex_Acoustic12.Location = New System.Drawing.Point(280, 171)
        Me.Ex_Acoustic12.Name = "Ex_Acoustic12"
        Me.Ex_Acoustic12.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic12.PartNumber = Nothing
        Me.Ex_Acoustic12.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Acoustic12.Picture = Nothing
        Me.Ex_Acoustic12.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic12.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Acoustic12.Placed = False
        Me.Ex_Acoustic12.PlacedLeft = 0
        Me.Ex_Acoustic12.PlacedLevel = 0
        Me.Ex_Acoustic12.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic12.PlacedTop = 0
        Me.Ex_Acoustic12.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Acoustic12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Acoustic12.StackOnLevel = 0
        Me.Ex_Acoustic12.TabIndex = 104
        Me.Ex_Acoustic12.Tag = "12"
        Me.Ex_Acoustic12.TileBottom = 0
        Me.Ex_Acoustic12.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Acoustic12.TileHeight = TLE_EuroPad.TileHeights.TH_114
        Me.Ex_Acoustic12.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic12.VeritcalPosition = 0
        Me.Ex_Acoustic12.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Acoustic10
        '
        Me.Ex_Acoustic10.ACADColor = "999"
        Me.Ex_Acoustic10.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic10.Caption = ""
        Me.Ex_Acoustic10.Complete = False
        Me.Ex_Acoustic10.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Acoustic10.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Acoustic10.Imported = False
        Me.Ex_Acoustic10.Index = 0
        Me.Ex_Acoustic10.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Acoustic10.Level = 0
        Me.Ex_Acoustic10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Acoustic10.Name = "Ex_Acoustic10"
        Me.Ex_Acoustic10.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic10.PartNumber = Nothing
        Me.Ex_Acoustic10.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Acoustic10.Picture = Nothing
        Me.Ex_Acoustic10.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic10.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Acoustic10.Placed = False
        Me.Ex_Acoustic10.PlacedLeft = 0
        Me.Ex_Acoustic10.PlacedLevel = 0
        Me.Ex_Acoustic10.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic10.PlacedTop = 0
        Me.Ex_Acoustic10.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Acoustic10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Acoustic10.StackOnLevel = 0
        Me.Ex_Acoustic10.TabIndex = 103
        Me.Ex_Acoustic10.Tag = "10"
        Me.Ex_Acoustic10.TileBottom = 0
        Me.Ex_Acoustic10.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Acoustic10.TileHeight = TLE_EuroPad.TileHeights.TH_91
        Me.Ex_Acoustic10.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic10.VeritcalPosition = 0
        Me.Ex_Acoustic10.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Acoustic8
        '
        Me.Ex_Acoustic8.ACADColor = "999"
        Me.Ex_Acoustic8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic8.Caption = ""
        Me.Ex_Acoustic8.Complete = False
        Me.Ex_Acoustic8.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Acoustic8.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Acoustic8.Imported = False
        Me.Ex_Acoustic8.Index = 0
        Me.Ex_Acoustic8.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Acoustic8.Level = 0
        Me.Ex_Acoustic8.Location = New System.Drawing.Point(149, 216)
        Me.Ex_Acoustic8.Name = "Ex_Acoustic8"
        Me.Ex_Acoustic8.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic8.PartNumber = Nothing
        Me.Ex_Acoustic8.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Acoustic8.Picture = Nothing
        Me.Ex_Acoustic8.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic8.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Acoustic8.Placed = False
        Me.Ex_Acoustic8.PlacedLeft = 0
        Me.Ex_Acoustic8.PlacedLevel = 0
        Me.Ex_Acoustic8.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic8.PlacedTop = 0
        Me.Ex_Acoustic8.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Acoustic8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Acoustic8.StackOnLevel = 0
        Me.Ex_Acoustic8.TabIndex = 102
        Me.Ex_Acoustic8.Tag = "8"
        Me.Ex_Acoustic8.TileBottom = 0
        Me.Ex_Acoustic8.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Acoustic8.TileHeight = TLE_EuroPad.TileHeights.TH_76
        Me.Ex_Acoustic8.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic8.VeritcalPosition = 0
        Me.Ex_Acoustic8.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Acoustic6
        '
        Me.Ex_Acoustic6.ACADColor = "999"
        Me.Ex_Acoustic6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic6.Caption = ""
        Me.Ex_Acoustic6.Complete = False
        Me.Ex_Acoustic6.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Acoustic6.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Acoustic6.Imported = False
        Me.Ex_Acoustic6.Index = 0
        Me.Ex_Acoustic6.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Acoustic6.Level = 0
        Me.Ex_Acoustic6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Acoustic6.Name = "Ex_Acoustic6"
        Me.Ex_Acoustic6.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic6.PartNumber = Nothing
        Me.Ex_Acoustic6.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Acoustic6.Picture = Nothing
        Me.Ex_Acoustic6.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic6.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Acoustic6.Placed = False
        Me.Ex_Acoustic6.PlacedLeft = 0
        Me.Ex_Acoustic6.PlacedLevel = 0
        Me.Ex_Acoustic6.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic6.PlacedTop = 0
        Me.Ex_Acoustic6.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Acoustic6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Acoustic6.StackOnLevel = 0
        Me.Ex_Acoustic6.TabIndex = 101
        Me.Ex_Acoustic6.Tag = "6"
        Me.Ex_Acoustic6.TileBottom = 0
        Me.Ex_Acoustic6.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Acoustic6.TileHeight = TLE_EuroPad.TileHeights.TH_61
        Me.Ex_Acoustic6.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic6.VeritcalPosition = 0
        Me.Ex_Acoustic6.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Acoustic5
        '
        Me.Ex_Acoustic5.ACADColor = "999"
        Me.Ex_Acoustic5.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic5.Caption = ""
        Me.Ex_Acoustic5.Complete = False
        Me.Ex_Acoustic5.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Acoustic5.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Acoustic5.Imported = False
        Me.Ex_Acoustic5.Index = 0
        Me.Ex_Acoustic5.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Acoustic5.Level = 0
        Me.Ex_Acoustic5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Acoustic5.Name = "Ex_Acoustic5"
        Me.Ex_Acoustic5.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic5.PartNumber = Nothing
        Me.Ex_Acoustic5.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Acoustic5.Picture = Nothing
        Me.Ex_Acoustic5.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic5.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Acoustic5.Placed = False
        Me.Ex_Acoustic5.PlacedLeft = 0
        Me.Ex_Acoustic5.PlacedLevel = 0
        Me.Ex_Acoustic5.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic5.PlacedTop = 0
        Me.Ex_Acoustic5.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Acoustic5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Acoustic5.StackOnLevel = 0
        Me.Ex_Acoustic5.TabIndex = 100
        Me.Ex_Acoustic5.Tag = "5"
        Me.Ex_Acoustic5.TileBottom = 0
        Me.Ex_Acoustic5.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Acoustic5.TileHeight = TLE_EuroPad.TileHeights.TH_53
        Me.Ex_Acoustic5.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic5.VeritcalPosition = 0
        Me.Ex_Acoustic5.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Acoustic2
        '
        Me.Ex_Acoustic2.ACADColor = "999"
        Me.Ex_Acoustic2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic2.Caption = ""
        Me.Ex_Acoustic2.Complete = False
        Me.Ex_Acoustic2.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Acoustic2.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Acoustic2.Imported = False
        Me.Ex_Acoustic2.Index = 0
        Me.Ex_Acoustic2.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Acoustic2.Level = 0
        Me.Ex_Acoustic2.Location = New System.Drawing.Point(18, 174)
        Me.Ex_Acoustic2.Name = "Ex_Acoustic2"
        Me.Ex_Acoustic2.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic2.PartNumber = Nothing
        Me.Ex_Acoustic2.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Acoustic2.Picture = Nothing
        Me.Ex_Acoustic2.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic2.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Acoustic2.Placed = False
        Me.Ex_Acoustic2.PlacedLeft = 0
        Me.Ex_Acoustic2.PlacedLevel = 0
        Me.Ex_Acoustic2.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic2.PlacedTop = 0
        Me.Ex_Acoustic2.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Acoustic2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Acoustic2.StackOnLevel = 0
        Me.Ex_Acoustic2.TabIndex = 99
        Me.Ex_Acoustic2.Tag = "2"
        Me.Ex_Acoustic2.TileBottom = 0
        Me.Ex_Acoustic2.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Acoustic2.TileHeight = TLE_EuroPad.TileHeights.TH_30
        Me.Ex_Acoustic2.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic2.VeritcalPosition = 0
        Me.Ex_Acoustic2.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Acoustic3
        '
        Me.Ex_Acoustic3.ACADColor = "999"
        Me.Ex_Acoustic3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic3.Caption = ""
        Me.Ex_Acoustic3.Complete = False
        Me.Ex_Acoustic3.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Acoustic3.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Acoustic3.Imported = False
        Me.Ex_Acoustic3.Index = 0
        Me.Ex_Acoustic3.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Acoustic3.Level = 0
        Me.Ex_Acoustic3.Location = New System.Drawing.Point(18, 261)
        Me.Ex_Acoustic3.Name = "Ex_Acoustic3"
        Me.Ex_Acoustic3.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic3.PartNumber = Nothing
        Me.Ex_Acoustic3.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Acoustic3.Picture = Nothing
        Me.Ex_Acoustic3.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic3.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Acoustic3.Placed = False
        Me.Ex_Acoustic3.PlacedLeft = 0
        Me.Ex_Acoustic3.PlacedLevel = 0
        Me.Ex_Acoustic3.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic3.PlacedTop = 0
        Me.Ex_Acoustic3.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Acoustic3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Acoustic3.StackOnLevel = 0
        Me.Ex_Acoustic3.TabIndex = 91
        Me.Ex_Acoustic3.Tag = "3"
        Me.Ex_Acoustic3.TileBottom = 0
        Me.Ex_Acoustic3.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Acoustic3.TileHeight = TLE_EuroPad.TileHeights.TH_38
        Me.Ex_Acoustic3.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic3.VeritcalPosition = 0
        Me.Ex_Acoustic3.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Acoustic1
        '
        Me.Ex_Acoustic1.ACADColor = "999"
        Me.Ex_Acoustic1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Acoustic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Acoustic1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Acoustic1.Caption = ""
        Me.Ex_Acoustic1.Complete = False
        Me.Ex_Acoustic1.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Acoustic1.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Acoustic1.Imported = False
        Me.Ex_Acoustic1.Index = 0
        Me.Ex_Acoustic1.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Acoustic1.Level = 0
        Me.Ex_Acoustic1.Location = New System.Drawing.Point(18, 98)
        Me.Ex_Acoustic1.Name = "Ex_Acoustic1"
        Me.Ex_Acoustic1.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic1.PartNumber = Nothing
        Me.Ex_Acoustic1.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Acoustic1.Picture = Nothing
        Me.Ex_Acoustic1.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic1.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Acoustic1.Placed = False
        Me.Ex_Acoustic1.PlacedLeft = 0
        Me.Ex_Acoustic1.PlacedLevel = 0
        Me.Ex_Acoustic1.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Acoustic1.PlacedTop = 0
        Me.Ex_Acoustic1.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Acoustic1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_Acoustic1.StackOnLevel = 0
        Me.Ex_Acoustic1.TabIndex = 90
        Me.Ex_Acoustic1.Tag = "1"
        Me.Ex_Acoustic1.TileBottom = 0
        Me.Ex_Acoustic1.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Acoustic1.TileHeight = TLE_EuroPad.TileHeights.TH_23
        Me.Ex_Acoustic1.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Acoustic1.VeritcalPosition = 0
    End Sub

End Class
