Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.Ex_SegmentedRail0.TabIndex = 114
        Me.Ex_SegmentedRail0.TabStop = False
        Me.Ex_SegmentedRail0.Tag = "0"
        '
        'Ex_SegmentedRail1
        '
        Me.Ex_SegmentedRail1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_SegmentedRail1.Location = New System.Drawing.Point(83, 146)
        Me.Ex_SegmentedRail1.Name = "Ex_SegmentedRail1"
        Me.Ex_SegmentedRail1.Size = New System.Drawing.Size(56, 70)
        Me.Ex_SegmentedRail1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SegmentedRail1.TabIndex = 113
        Me.Ex_SegmentedRail1.TabStop = False
        Me.Ex_SegmentedRail1.Tag = "1"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label189.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label189.Location = New System.Drawing.Point(93, 219)
        Me.Label189.Name = "Label189"
        Me.Label189.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label189.Size = New System.Drawing.Size(36, 14)
        Me.Label189.TabIndex = 112
        Me.Label189.Text = "42""  H"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label190.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label190.Location = New System.Drawing.Point(154, 219)
        Me.Label190.Name = "Label190"
        Me.Label190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label190.Size = New System.Drawing.Size(36, 14)
        Me.Label190.TabIndex = 111
        Me.Label190.Text = "51""  H"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label191.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label191.Location = New System.Drawing.Point(32, 219)
        Me.Label191.Name = "Label191"
        Me.Label191.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label191.Size = New System.Drawing.Size(36, 14)
        Me.Label191.TabIndex = 110
        Me.Label191.Text = "36""  H"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label181.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label181.Location = New System.Drawing.Point(54, 7)
        Me.Label181.Name = "Label181"
        Me.Label181.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label181.Size = New System.Drawing.Size(175, 14)
        Me.Label181.TabIndex = 118
        Me.Label181.Text = "Segmented - 30""Rail Panels (KP_L)"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tab_Page8
        '
        Me.Tab_Page8.Controls.Add(Me.TabPage20)
        Me.Tab_Page8.Controls.Add(Me.TabPage23)
        Me.Tab_Page8.Controls.Add(Me.TabPage27)
        Me.Tab_Page8.Controls.Add(Me.TabPage35)
        Me.Tab_Page8.Controls.Add(Me.TabPage36)
        Me.Tab_Page8.Controls.Add(Me.TabPage37)
        Me.Tab_Page8.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page8.Name = "Tab_Page8"
        Me.Tab_Page8.Padding = New System.Drawing.Point(5, 3)
        Me.Tab_Page8.SelectedIndex = 0
        Me.Tab_Page8.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page8.TabIndex = 0
        Me.Tab_Page8.Tag = "8"
        '
        'TabPage20
        '
        Me.TabPage20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage20.Controls.Add(Me.Label30)
        Me.TabPage20.Controls.Add(Me.Ex_ArchGlazed24)
        Me.TabPage20.Controls.Add(Me.Ex_ArchGlazed15)
        Me.TabPage20.Controls.Add(Me.Label46)
        Me.TabPage20.Controls.Add(Me.Label42)
        Me.TabPage20.Controls.Add(Me.Ex_ArchGlazed30)
        Me.TabPage20.Controls.Add(Me.Label41)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(285, 349)
        Me.TabPage20.TabIndex = 0
        Me.TabPage20.Text = "KEGS"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(48, 7)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(186, 13)
        Me.Label30.TabIndex = 68
        Me.Label30.Text = "Architectural Glazed Elements (KEGS)"
        '
        'Ex_ArchGlazed24
        '
        Me.Ex_ArchGlazed24.Location = New System.Drawing.Point(18, 119)
        Me.Ex_ArchGlazed24.Name = "Ex_ArchGlazed24"
        Me.Ex_ArchGlazed24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_ArchGlazed24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_ArchGlazed24.TabIndex = 56
        Me.Ex_ArchGlazed24.TabStop = False
        Me.Ex_ArchGlazed24.Tag = "6"
        '
        'Ex_ArchGlazed15
        '
        Me.Ex_ArchGlazed15.Location = New System.Drawing.Point(18, 50)
        Me.Ex_ArchGlazed15.Name = "Ex_ArchGlazed15"
        Me.Ex_ArchGlazed15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_ArchGlazed15.TabIndex = 54
        Me.Ex_ArchGlazed15.TabStop = False
        Me.Ex_ArchGlazed15.Tag = "3"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(56, 95)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(38, 13)
        Me.Label46.TabIndex = 55
        Me.Label46.Text = "15""  H"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(56, 195)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(38, 13)
        Me.Label42.TabIndex = 57
        Me.Label42.Text = "24""  H"
        '
        'Ex_ArchGlazed30
        '
        Me.Ex_ArchGlazed30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_ArchGlazed30.Name = "Ex_ArchGlazed30"
        Me.Ex_ArchGlazed30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_ArchGlazed30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_ArchGlazed30.TabIndex = 58
        Me.Ex_ArchGlazed30.TabStop = False
        Me.Ex_ArchGlazed30.Tag = "8"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(56, 311)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(38, 13)
        Me.Label41.TabIndex = 59
        Me.Label41.Text = "30""  H"
        '
        'TabPage23
        '
        Me.TabPage23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage23.Controls.Add(Me.Label33)
        Me.TabPage23.Controls.Add(Me.Label38)
        Me.TabPage23.Controls.Add(Me.Ex_ArchGlazedSymmetric30)
        Me.TabPage23.Controls.Add(Me.Label39)
        Me.TabPage23.Controls.Add(Me.Ex_ArchGlazedSymmetric24)
        Me.TabPage23.Controls.Add(Me.Label40)
        Me.TabPage23.Controls.Add(Me.Ex_ArchGlazedSymmetric15)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(285, 349)
        Me.TabPage23.TabIndex = 1
        Me.TabPage23.Text = "KEGW"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(21, 7)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(241, 13)
        Me.Label33.TabIndex = 67
        Me.Label33.Text = "Symmetric Architectural Glazed Elements (KEGW)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(56, 311)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(38, 13)
        Me.Label38.TabIndex = 65
        Me.Label38.Text = "30""  H"
        '
        'Ex_ArchGlazedSymmetric30
        '
        Me.Ex_ArchGlazedSymmetric30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_ArchGlazedSymmetric30.Name = "Ex_ArchGlazedSymmetric30"
        Me.Ex_ArchGlazedSymmetric30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_ArchGlazedSymmetric30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_ArchGlazedSymmetric30.TabIndex = 64
        Me.Ex_ArchGlazedSymmetric30.TabStop = False
        Me.Ex_ArchGlazedSymmetric30.Tag = "8"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(56, 195)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(38, 13)
        Me.Label39.TabIndex = 63
        Me.Label39.Text = "24""  H"
        '
        'Ex_ArchGlazedSymmetric24
        '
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
        Me.Label40.Location = New System.Drawing.Point(56, 95)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(38, 13)
        Me.Label40.TabIndex = 61
        Me.Label40.Text = "15""  H"
        '
        'Ex_ArchGlazedSymmetric15
        '
        Me.Ex_ArchGlazedSymmetric15.Location = New System.Drawing.Point(18, 50)
        Me.Ex_ArchGlazedSymmetric15.Name = "Ex_ArchGlazedSymmetric15"
        Me.Ex_ArchGlazedSymmetric15.Size = New System.Drawing.Size(115, 45)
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
        Me.TabPage27.Text = "KEGCW"
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'Ex_ArchGlazedCorridor15
        '
        Me.Ex_ArchGlazedCorridor15.Location = New System.Drawing.Point(18, 50)
        Me.Ex_ArchGlazedCorridor15.Name = "Ex_ArchGlazedCorridor15"
        Me.Ex_ArchGlazedCorridor15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_ArchGlazedCorridor15.TabIndex = 69
        Me.Ex_ArchGlazedCorridor15.TabStop = False
        Me.Ex_ArchGlazedCorridor15.Tag = "3"
        '
        'Ex_ArchGlazedCorridor30
        '
        Me.Ex_ArchGlazedCorridor30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_ArchGlazedCorridor30.Name = "Ex_ArchGlazedCorridor30"
        Me.Ex_ArchGlazedCorridor30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_ArchGlazedCorridor30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_ArchGlazedCorridor30.TabIndex = 73
        Me.Ex_ArchGlazedCorridor30.TabStop = False
        Me.Ex_ArchGlazedCorridor30.Tag = "8"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Location = New System.Drawing.Point(56, 311)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(38, 13)
        Me.Label96.TabIndex = 74
        Me.Label96.Text = "30""  H"
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Location = New System.Drawing.Point(38, 7)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(206, 29)
        Me.Label95.TabIndex = 75
        Me.Label95.Text = "Symmetric Architectural Glazed Elements -             Corridor Width ((KEGCW)"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Location = New System.Drawing.Point(56, 195)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(38, 13)
        Me.Label98.TabIndex = 72
        Me.Label98.Text = "24""  H"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Location = New System.Drawing.Point(56, 95)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(38, 13)
        Me.Label99.TabIndex = 70
        Me.Label99.Text = "15""  H"
        '
        'Ex_ArchGlazedCorridor24
        '
        Me.Ex_ArchGlazedCorridor24.Location = New System.Drawing.Point(18, 119)
        Me.Ex_ArchGlazedCorridor24.Name = "Ex_ArchGlazedCorridor24"
        Me.Ex_ArchGlazedCorridor24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_ArchGlazedCorridor24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_ArchGlazedCorridor24.TabIndex = 71
        Me.Ex_ArchGlazedCorridor24.TabStop = False
        Me.Ex_ArchGlazedCorridor24.Tag = "6"
        '
        'TabPage35
        '
        Me.TabPage35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage35.Controls.Add(Me.Label50)
        Me.TabPage35.Controls.Add(Me.Label75)
        Me.TabPage35.Controls.Add(Me.Label63)
        Me.TabPage35.Controls.Add(Me.Ex_DoubleArchGlazed24)
        Me.TabPage35.Controls.Add(Me.Ex_DoubleArchGlazed15)
        Me.TabPage35.Controls.Add(Me.Label62)
        Me.TabPage35.Controls.Add(Me.Ex_DoubleArchGlazed30)
        Me.TabPage35.Location = New System.Drawing.Point(4, 22)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Size = New System.Drawing.Size(285, 349)
        Me.TabPage35.TabIndex = 3
        Me.TabPage35.Text = "KEGDS"
        Me.TabPage35.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Location = New System.Drawing.Point(28, 6)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(231, 13)
        Me.Label50.TabIndex = 81
        Me.Label50.Text = "Double Architectural Glazed Elements (KEGDS)"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Location = New System.Drawing.Point(56, 95)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(38, 13)
        Me.Label75.TabIndex = 70
        Me.Label75.Text = "15""  H"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Location = New System.Drawing.Point(56, 195)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(38, 13)
        Me.Label63.TabIndex = 72
        Me.Label63.Text = "24""  H"
        '
        'Ex_DoubleArchGlazed24
        '
        Me.Ex_DoubleArchGlazed24.Location = New System.Drawing.Point(18, 119)
        Me.Ex_DoubleArchGlazed24.Name = "Ex_DoubleArchGlazed24"
        Me.Ex_DoubleArchGlazed24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleArchGlazed24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_DoubleArchGlazed24.TabIndex = 71
        Me.Ex_DoubleArchGlazed24.TabStop = False
        Me.Ex_DoubleArchGlazed24.Tag = "6"
        '
        'Ex_DoubleArchGlazed15
        '
        Me.Ex_DoubleArchGlazed15.Location = New System.Drawing.Point(18, 50)
        Me.Ex_DoubleArchGlazed15.Name = "Ex_DoubleArchGlazed15"
        Me.Ex_DoubleArchGlazed15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_DoubleArchGlazed15.TabIndex = 69
        Me.Ex_DoubleArchGlazed15.TabStop = False
        Me.Ex_DoubleArchGlazed15.Tag = "3"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Location = New System.Drawing.Point(56, 311)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(38, 13)
        Me.Label62.TabIndex = 74
        Me.Label62.Text = "30""  H"
        '
        'Ex_DoubleArchGlazed30
        '
        Me.Ex_DoubleArchGlazed30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_DoubleArchGlazed30.Name = "Ex_DoubleArchGlazed30"
        Me.Ex_DoubleArchGlazed30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_DoubleArchGlazed30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_DoubleArchGlazed30.TabIndex = 73
        Me.Ex_DoubleArchGlazed30.TabStop = False
        Me.Ex_DoubleArchGlazed30.Tag = "8"
        '
        'TabPage36
        '
        Me.TabPage36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage36.Controls.Add(Me.Ex_DoubleArchGlazedSymmetric15)
        Me.TabPage36.Controls.Add(Me.Label61)
        Me.TabPage36.Controls.Add(Me.Ex_DoubleArchGlazedSymmetric24)
        Me.TabPage36.Controls.Add(Me.Label47)
        Me.TabPage36.Controls.Add(Me.Label52)
        Me.TabPage36.Controls.Add(Me.Label51)
        Me.TabPage36.Controls.Add(Me.Ex_DoubleArchGlazedSymmetric30)
        Me.TabPage36.Location = New System.Drawing.Point(4, 22)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Size = New System.Drawing.Size(285, 349)
        Me.TabPage36.TabIndex = 4
        Me.TabPage36.Text = "KEGDW"
        Me.TabPage36.UseVisualStyleBackColor = True
        '
        'Ex_DoubleArchGlazedSymmetric15
        '
        Me.Ex_DoubleArchGlazedSymmetric15.Location = New System.Drawing.Point(18, 50)
        Me.Ex_DoubleArchGlazedSymmetric15.Name = "Ex_DoubleArchGlazedSymmetric15"
        Me.Ex_DoubleArchGlazedSymmetric15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_DoubleArchGlazedSymmetric15.TabIndex = 75
        Me.Ex_DoubleArchGlazedSymmetric15.TabStop = False
        Me.Ex_DoubleArchGlazedSymmetric15.Tag = "3"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Location = New System.Drawing.Point(56, 95)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(38, 13)
        Me.Label61.TabIndex = 76
        Me.Label61.Text = "15""  H"
        '
        'Ex_DoubleArchGlazedSymmetric24
        '
        Me.Ex_DoubleArchGlazedSymmetric24.Location = New System.Drawing.Point(18, 119)
        Me.Ex_DoubleArchGlazedSymmetric24.Name = "Ex_DoubleArchGlazedSymmetric24"
        Me.Ex_DoubleArchGlazedSymmetric24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleArchGlazedSymmetric24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_DoubleArchGlazedSymmetric24.TabIndex = 77
        Me.Ex_DoubleArchGlazedSymmetric24.TabStop = False
        Me.Ex_DoubleArchGlazedSymmetric24.Tag = "6"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Location = New System.Drawing.Point(20, 7)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(242, 28)
        Me.Label47.TabIndex = 83
        Me.Label47.Text = "Symmetric Dounble Architectural Glazed Elements                                  (KEGDW)"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(56, 195)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(38, 13)
        Me.Label52.TabIndex = 78
        Me.Label52.Text = "24""  H"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(56, 311)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(38, 13)
        Me.Label51.TabIndex = 80
        Me.Label51.Text = "30""  H"
        '
        'Ex_DoubleArchGlazedSymmetric30
        '
        Me.Ex_DoubleArchGlazedSymmetric30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_DoubleArchGlazedSymmetric30.Name = "Ex_DoubleArchGlazedSymmetric30"
        Me.Ex_DoubleArchGlazedSymmetric30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_DoubleArchGlazedSymmetric30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_DoubleArchGlazedSymmetric30.TabIndex = 79
        Me.Ex_DoubleArchGlazedSymmetric30.TabStop = False
        Me.Ex_DoubleArchGlazedSymmetric30.Tag = "8"
        '
        'TabPage37
        '
        Me.TabPage37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage37.Controls.Add(Me.Label142)
        Me.TabPage37.Controls.Add(Me.Ex_ArchDoubleGlazedCorridor24)
        Me.TabPage37.Controls.Add(Me.Label141)
        Me.TabPage37.Controls.Add(Me.Label136)
        Me.TabPage37.Controls.Add(Me.Ex_ArchDoubleGlazedCorridor15)
        Me.TabPage37.Controls.Add(Me.Label103)
        Me.TabPage37.Controls.Add(Me.Ex_ArchDoubleGlazedCorridor30)
        Me.TabPage37.Location = New System.Drawing.Point(4, 22)
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.Size = New System.Drawing.Size(285, 349)
        Me.TabPage37.TabIndex = 5
        Me.TabPage37.Text = "KEGDCW"
        Me.TabPage37.UseVisualStyleBackColor = True
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Location = New System.Drawing.Point(19, 7)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(245, 31)
        Me.Label142.TabIndex = 91
        Me.Label142.Text = "Symmetric Double Architectural Glazed Elements -                Corridor Width (KEGDCW)"
        '
        'Ex_ArchDoubleGlazedCorridor24
        '
        Me.Ex_ArchDoubleGlazedCorridor24.Location = New System.Drawing.Point(18, 119)
        Me.Ex_ArchDoubleGlazedCorridor24.Name = "Ex_ArchDoubleGlazedCorridor24"
        Me.Ex_ArchDoubleGlazedCorridor24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_ArchDoubleGlazedCorridor24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_ArchDoubleGlazedCorridor24.TabIndex = 86
        Me.Ex_ArchDoubleGlazedCorridor24.TabStop = False
        Me.Ex_ArchDoubleGlazedCorridor24.Tag = "6"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Location = New System.Drawing.Point(56, 95)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(38, 13)
        Me.Label141.TabIndex = 85
        Me.Label141.Text = "15""  H"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Location = New System.Drawing.Point(56, 195)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(38, 13)
        Me.Label136.TabIndex = 87
        Me.Label136.Text = "24""  H"
        '
        'Ex_ArchDoubleGlazedCorridor15
        '
        Me.Ex_ArchDoubleGlazedCorridor15.Location = New System.Drawing.Point(18, 50)
        Me.Ex_ArchDoubleGlazedCorridor15.Name = "Ex_ArchDoubleGlazedCorridor15"
        Me.Ex_ArchDoubleGlazedCorridor15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_ArchDoubleGlazedCorridor15.TabIndex = 84
        Me.Ex_ArchDoubleGlazedCorridor15.TabStop = False
        Me.Ex_ArchDoubleGlazedCorridor15.Tag = "3"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Location = New System.Drawing.Point(56, 311)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(38, 13)
        Me.Label103.TabIndex = 89
        Me.Label103.Text = "30""  H"
        '
        'Ex_ArchDoubleGlazedCorridor30
        '
        Me.Ex_ArchDoubleGlazedCorridor30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_ArchDoubleGlazedCorridor30.Name = "Ex_ArchDoubleGlazedCorridor30"
        Me.Ex_ArchDoubleGlazedCorridor30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_ArchDoubleGlazedCorridor30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_ArchDoubleGlazedCorridor30.TabIndex = 88
        Me.Ex_ArchDoubleGlazedCorridor30.TabStop = False
        Me.Ex_ArchDoubleGlazedCorridor30.Tag = "8"
        '
        'Tab_Page9
        '
        Me.Tab_Page9.Controls.Add(Me.TabPage25)
        Me.Tab_Page9.Controls.Add(Me.TabPage26)
        Me.Tab_Page9.Location = New System.Drawing.Point(383, 93)
        Me.Tab_Page9.Name = "Tab_Page9"
        Me.Tab_Page9.Padding = New System.Drawing.Point(57, 3)
        Me.Tab_Page9.SelectedIndex = 0
        Me.Tab_Page9.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page9.TabIndex = 81
        Me.Tab_Page9.TabStop = False
        Me.Tab_Page9.Tag = "9"
        '
        'TabPage25
        '
        Me.TabPage25.AutoScroll = True
        Me.TabPage25.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage25.BackColor = System.Drawing.Color.White
        Me.TabPage25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage25.Controls.Add(Me.Label245)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural2)
        Me.TabPage25.Controls.Add(Me.Label246)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural1)
        Me.TabPage25.Controls.Add(Me.Label244)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural5)
        Me.TabPage25.Controls.Add(Me.Label76)
        Me.TabPage25.Controls.Add(Me.Label77)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural11)
        Me.TabPage25.Controls.Add(Me.Label78)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural10)
        Me.TabPage25.Controls.Add(Me.Label79)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural8)
        Me.TabPage25.Controls.Add(Me.Label80)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural6)
        Me.TabPage25.Controls.Add(Me.Label81)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural3)
        Me.TabPage25.Controls.Add(Me.Label82)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural0)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(285, 349)
        Me.TabPage25.TabIndex = 0
        Me.TabPage25.Text = "KER"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.BackColor = System.Drawing.Color.Transparent
        Me.Label245.Location = New System.Drawing.Point(56, 214)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(38, 13)
        Me.Label245.TabIndex = 95
        Me.Label245.Text = "12""  H"
        '
        'Ex_Architectural2
        '
        Me.Ex_Architectural2.Image = CType(resources.GetObject("Ex_Architectural2.Image"), System.Drawing.Image)
        Me.Ex_Architectural2.Location = New System.Drawing.Point(18, 174)
        Me.Ex_Architectural2.Name = "Ex_Architectural2"
        Me.Ex_Architectural2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Architectural2.TabIndex = 94
        Me.Ex_Architectural2.TabStop = False
        Me.Ex_Architectural2.Tag = "2"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.BackColor = System.Drawing.Color.Transparent
        Me.Label246.Location = New System.Drawing.Point(58, 129)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(35, 13)
        Me.Label246.TabIndex = 93
        Me.Label246.Text = "9""  H "
        '
        'Ex_Architectural1
        '
        Me.Ex_Architectural1.Image = CType(resources.GetObject("Ex_Architectural1.Image"), System.Drawing.Image)
        Me.Ex_Architectural1.Location = New System.Drawing.Point(18, 98)
        Me.Ex_Architectural1.Name = "Ex_Architectural1"
        Me.Ex_Architectural1.Size = New System.Drawing.Size(115, 27)
        Me.Ex_Architectural1.TabIndex = 92
        Me.Ex_Architectural1.TabStop = False
        Me.Ex_Architectural1.Tag = "1"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.Location = New System.Drawing.Point(187, 95)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(38, 13)
        Me.Label244.TabIndex = 91
        Me.Label244.Text = "21""  H"
        '
        'Ex_Architectural5
        '
        Me.Ex_Architectural5.Image = CType(resources.GetObject("Ex_Architectural5.Image"), System.Drawing.Image)
        Me.Ex_Architectural5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Architectural5.Name = "Ex_Architectural5"
        Me.Ex_Architectural5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Architectural5.TabIndex = 90
        Me.Ex_Architectural5.TabStop = False
        Me.Ex_Architectural5.Tag = "5"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Location = New System.Drawing.Point(70, 7)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(143, 13)
        Me.Label76.TabIndex = 89
        Me.Label76.Text = "Architectural Elements (KER)"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Location = New System.Drawing.Point(318, 142)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(38, 13)
        Me.Label77.TabIndex = 88
        Me.Label77.Text = "36""  H"
        '
        'Ex_Architectural11
        '
        Me.Ex_Architectural11.Image = CType(resources.GetObject("Ex_Architectural11.Image"), System.Drawing.Image)
        Me.Ex_Architectural11.Location = New System.Drawing.Point(280, 171)
        Me.Ex_Architectural11.Name = "Ex_Architectural11"
        Me.Ex_Architectural11.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Architectural11.TabIndex = 87
        Me.Ex_Architectural11.TabStop = False
        Me.Ex_Architectural11.Tag = "12"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Location = New System.Drawing.Point(318, 311)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(38, 13)
        Me.Label78.TabIndex = 86
        Me.Label78.Text = "45""  H"
        '
        'Ex_Architectural10
        '
        Me.Ex_Architectural10.Image = CType(resources.GetObject("Ex_Architectural10.Image"), System.Drawing.Image)
        Me.Ex_Architectural10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Architectural10.Name = "Ex_Architectural10"
        Me.Ex_Architectural10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Architectural10.TabIndex = 85
        Me.Ex_Architectural10.TabStop = False
        Me.Ex_Architectural10.Tag = "10"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Location = New System.Drawing.Point(187, 311)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(38, 13)
        Me.Label79.TabIndex = 84
        Me.Label79.Text = "30""  H"
        '
        'Ex_Architectural8
        '
        Me.Ex_Architectural8.Image = CType(resources.GetObject("Ex_Architectural8.Image"), System.Drawing.Image)
        Me.Ex_Architectural8.InitialImage = CType(resources.GetObject("Ex_Architectural8.InitialImage"), System.Drawing.Image)
        Me.Ex_Architectural8.Location = New System.Drawing.Point(149, 216)
        Me.Ex_Architectural8.Name = "Ex_Architectural8"
        Me.Ex_Architectural8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Architectural8.TabIndex = 83
        Me.Ex_Architectural8.TabStop = False
        Me.Ex_Architectural8.Tag = "8"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Location = New System.Drawing.Point(187, 192)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(38, 13)
        Me.Label80.TabIndex = 82
        Me.Label80.Text = "24""  H"
        '
        'Ex_Architectural6
        '
        Me.Ex_Architectural6.Image = CType(resources.GetObject("Ex_Architectural6.Image"), System.Drawing.Image)
        Me.Ex_Architectural6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Architectural6.Name = "Ex_Architectural6"
        Me.Ex_Architectural6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Architectural6.TabIndex = 81
        Me.Ex_Architectural6.TabStop = False
        Me.Ex_Architectural6.Tag = "6"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Location = New System.Drawing.Point(56, 311)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(38, 13)
        Me.Label81.TabIndex = 80
        Me.Label81.Text = "15""  H"
        '
        'Ex_Architectural3
        '
        Me.Ex_Architectural3.Image = CType(resources.GetObject("Ex_Architectural3.Image"), System.Drawing.Image)
        Me.Ex_Architectural3.Location = New System.Drawing.Point(18, 261)
        Me.Ex_Architectural3.Name = "Ex_Architectural3"
        Me.Ex_Architectural3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural3.TabIndex = 79
        Me.Ex_Architectural3.TabStop = False
        Me.Ex_Architectural3.Tag = "3"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Location = New System.Drawing.Point(58, 52)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(35, 13)
        Me.Label82.TabIndex = 78
        Me.Label82.Text = "6""  H "
        '
        'Ex_Architectural0
        '
        Me.Ex_Architectural0.Image = CType(resources.GetObject("Ex_Architectural0.Image"), System.Drawing.Image)
        Me.Ex_Architectural0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Architectural0.Name = "Ex_Architectural0"
        Me.Ex_Architectural0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Architectural0.TabIndex = 77
        Me.Ex_Architectural0.TabStop = False
        Me.Ex_Architectural0.Tag = "0"
        '
        'TabPage26
        '
        Me.TabPage26.AutoScroll = True
        Me.TabPage26.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor12)
        Me.TabPage26.Controls.Add(Me.Label247)
        Me.TabPage26.Controls.Add(Me.Label248)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor9)
        Me.TabPage26.Controls.Add(Me.Label249)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor21)
        Me.TabPage26.Controls.Add(Me.Label83)
        Me.TabPage26.Controls.Add(Me.Label84)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor45)
        Me.TabPage26.Controls.Add(Me.Label85)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor36)
        Me.TabPage26.Controls.Add(Me.Label86)
        Me.TabPage26.Controls.Add(Me.Label87)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor24)
        Me.TabPage26.Controls.Add(Me.Label88)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor15)
        Me.TabPage26.Controls.Add(Me.Label89)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor6)
        Me.TabPage26.Controls.Add(Me.Label126)
        Me.TabPage26.Controls.Add(Me.Label125)
        Me.TabPage26.Controls.Add(Me.PictureBox3)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor30)
        Me.TabPage26.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(285, 349)
        Me.TabPage26.TabIndex = 1
        Me.TabPage26.Text = "KERC"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'Ex_Architectural_corridor12
        '
        Me.Ex_Architectural_corridor12.Image = CType(resources.GetObject("Ex_Architectural_corridor12.Image"), System.Drawing.Image)
        Me.Ex_Architectural_corridor12.Location = New System.Drawing.Point(18, 174)
        Me.Ex_Architectural_corridor12.Name = "Ex_Architectural_corridor12"
        Me.Ex_Architectural_corridor12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Architectural_corridor12.TabIndex = 0
        Me.Ex_Architectural_corridor12.TabStop = False
        Me.Ex_Architectural_corridor12.Tag = "2"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.BackColor = System.Drawing.Color.Transparent
        Me.Label247.Location = New System.Drawing.Point(56, 214)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(38, 13)
        Me.Label247.TabIndex = 100
        Me.Label247.Text = "12""  H"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.BackColor = System.Drawing.Color.Transparent
        Me.Label248.Location = New System.Drawing.Point(58, 129)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(35, 13)
        Me.Label248.TabIndex = 99
        Me.Label248.Text = "9""  H "
        '
        'Ex_Architectural_corridor9
        '
        Me.Ex_Architectural_corridor9.Image = CType(resources.GetObject("Ex_Architectural_corridor9.Image"), System.Drawing.Image)
        Me.Ex_Architectural_corridor9.Location = New System.Drawing.Point(18, 98)
        Me.Ex_Architectural_corridor9.Name = "Ex_Architectural_corridor9"
        Me.Ex_Architectural_corridor9.Size = New System.Drawing.Size(115, 27)
        Me.Ex_Architectural_corridor9.TabIndex = 98
        Me.Ex_Architectural_corridor9.TabStop = False
        Me.Ex_Architectural_corridor9.Tag = "1"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.BackColor = System.Drawing.Color.Transparent
        Me.Label249.Location = New System.Drawing.Point(187, 95)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(38, 13)
        Me.Label249.TabIndex = 97
        Me.Label249.Text = "21""  H"
        '
        'Ex_Architectural_corridor21
        '
        Me.Ex_Architectural_corridor21.Image = CType(resources.GetObject("Ex_Architectural_corridor21.Image"), System.Drawing.Image)
        Me.Ex_Architectural_corridor21.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Architectural_corridor21.Name = "Ex_Architectural_corridor21"
        Me.Ex_Architectural_corridor21.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Architectural_corridor21.TabIndex = 96
        Me.Ex_Architectural_corridor21.TabStop = False
        Me.Ex_Architectural_corridor21.Tag = "5"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Location = New System.Drawing.Point(28, 7)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(226, 13)
        Me.Label83.TabIndex = 89
        Me.Label83.Text = "Architectural Elements - Corridor Width (KERC)"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Location = New System.Drawing.Point(318, 142)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(38, 13)
        Me.Label84.TabIndex = 88
        Me.Label84.Text = "36""  H"
        '
        'Ex_Architectural_corridor45
        '
        Me.Ex_Architectural_corridor45.Image = CType(resources.GetObject("Ex_Architectural_corridor45.Image"), System.Drawing.Image)
        Me.Ex_Architectural_corridor45.Location = New System.Drawing.Point(280, 171)
        Me.Ex_Architectural_corridor45.Name = "Ex_Architectural_corridor45"
        Me.Ex_Architectural_corridor45.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Architectural_corridor45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Architectural_corridor45.TabIndex = 87
        Me.Ex_Architectural_corridor45.TabStop = False
        Me.Ex_Architectural_corridor45.Tag = "12"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Location = New System.Drawing.Point(318, 311)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(38, 13)
        Me.Label85.TabIndex = 86
        Me.Label85.Text = "45""  H"
        '
        'Ex_Architectural_corridor36
        '
        Me.Ex_Architectural_corridor36.Image = CType(resources.GetObject("Ex_Architectural_corridor36.Image"), System.Drawing.Image)
        Me.Ex_Architectural_corridor36.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Architectural_corridor36.Name = "Ex_Architectural_corridor36"
        Me.Ex_Architectural_corridor36.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Architectural_corridor36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Architectural_corridor36.TabIndex = 85
        Me.Ex_Architectural_corridor36.TabStop = False
        Me.Ex_Architectural_corridor36.Tag = "10"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(187, 311)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(38, 13)
        Me.Label86.TabIndex = 84
        Me.Label86.Text = "30""  H"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Location = New System.Drawing.Point(187, 192)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(38, 13)
        Me.Label87.TabIndex = 82
        Me.Label87.Text = "24""  H"
        '
        'Ex_Architectural_corridor24
        '
        Me.Ex_Architectural_corridor24.Image = CType(resources.GetObject("Ex_Architectural_corridor24.Image"), System.Drawing.Image)
        Me.Ex_Architectural_corridor24.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Architectural_corridor24.Name = "Ex_Architectural_corridor24"
        Me.Ex_Architectural_corridor24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Architectural_corridor24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Architectural_corridor24.TabIndex = 81
        Me.Ex_Architectural_corridor24.TabStop = False
        Me.Ex_Architectural_corridor24.Tag = "6"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Location = New System.Drawing.Point(56, 311)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(38, 13)
        Me.Label88.TabIndex = 80
        Me.Label88.Text = "15""  H"
        '
        'Ex_Architectural_corridor15
        '
        Me.Ex_Architectural_corridor15.Image = CType(resources.GetObject("Ex_Architectural_corridor15.Image"), System.Drawing.Image)
        Me.Ex_Architectural_corridor15.Location = New System.Drawing.Point(18, 261)
        Me.Ex_Architectural_corridor15.Name = "Ex_Architectural_corridor15"
        Me.Ex_Architectural_corridor15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural_corridor15.TabIndex = 79
        Me.Ex_Architectural_corridor15.TabStop = False
        Me.Ex_Architectural_corridor15.Tag = "3"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Location = New System.Drawing.Point(58, 52)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(35, 13)
        Me.Label89.TabIndex = 78
        Me.Label89.Text = "6""  H "
        '
        'Ex_Architectural_corridor6
        '
        Me.Ex_Architectural_corridor6.Image = CType(resources.GetObject("Ex_Architectural_corridor6.Image"), System.Drawing.Image)
        Me.Ex_Architectural_corridor6.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Architectural_corridor6.Name = "Ex_Architectural_corridor6"
        Me.Ex_Architectural_corridor6.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Architectural_corridor6.TabIndex = 77
        Me.Ex_Architectural_corridor6.TabStop = False
        Me.Ex_Architectural_corridor6.Tag = "0"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Location = New System.Drawing.Point(100, -205)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(38, 13)
        Me.Label126.TabIndex = 71
        Me.Label126.Text = "36""  H"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Location = New System.Drawing.Point(100, -408)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(38, 13)
        Me.Label125.TabIndex = 69
        Me.Label125.Text = "30""  H"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(59, -501)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(115, 90)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 68
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Tag = "4"
        '
        'Ex_Architectural_corridor30
        '
        Me.Ex_Architectural_corridor30.Image = CType(resources.GetObject("Ex_Architectural_corridor30.Image"), System.Drawing.Image)
        Me.Ex_Architectural_corridor30.Location = New System.Drawing.Point(149, 216)
        Me.Ex_Architectural_corridor30.Name = "Ex_Architectural_corridor30"

    End Sub

End Class
