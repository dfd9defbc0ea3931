Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Label212.Text = "Metal - International Power/Communications (UNELCM)"
        Tab_Page13.Controls.Add(TabPage9)
        Tab_Page13.Controls.Add(TabPage12)
        Tab_Page13.ItemSize = New System.Drawing.Size(285, 18)
        Tab_Page13.Location = New System.Drawing.Point(326, 61)
        Tab_Page13.Name = "Tab_Page13"
        Tab_Page13.Padding = New System.Drawing.Point(10, 3)
        Tab_Page13.SelectedIndex = 0
        Tab_Page13.Size = New System.Drawing.Size(290, 375)
        Tab_Page13.TabIndex = 93
        Tab_Page13.TabStop = False
        Tab_Page13.Tag = "13"
        TabPage9.BackColor = System.Drawing.Color.White
        TabPage9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage9.Controls.Add(Ex_ElevatedWindow3)
        TabPage9.Controls.Add(Label8)
        TabPage9.Controls.Add(Ex_ElevatedWindow1)
        TabPage9.Controls.Add(Label10)
        TabPage9.Controls.Add(Label11)
        TabPage9.Controls.Add(Ex_ElevatedWindow0)
        TabPage9.Controls.Add(Label13)
        TabPage9.Controls.Add(Ex_ElevatedWindow2)
        TabPage9.Controls.Add(Label14)
        TabPage9.Location = New System.Drawing.Point(4, 22)
        TabPage9.Name = "TabPage9"
        TabPage9.Padding = New System.Windows.Forms.Padding(3)
        TabPage9.Size = New System.Drawing.Size(282, 349)
        TabPage9.TabIndex = 0
        TabPage9.Text = "Full-Height Single Glazed"
        Ex_ElevatedWindow3.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_ElevatedWindow3.Image = CType(resources.GetObject("Ex_ElevatedWindow3.Image"), System.Drawing.Image)
        Ex_ElevatedWindow3.Location = New System.Drawing.Point(213, 103)
        Ex_ElevatedWindow3.Name = "Ex_ElevatedWindow3"
        Ex_ElevatedWindow3.Size = New System.Drawing.Size(56, 124)
        Ex_ElevatedWindow3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_ElevatedWindow3.TabIndex = 95
        Ex_ElevatedWindow3.TabStop = False
        Ex_ElevatedWindow3.Tag = "3"
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Cursor = System.Windows.Forms.Cursors.Default
        Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Label8.Location = New System.Drawing.Point(81, 231)
        Label8.Name = "Label8"
        Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label8.Size = New System.Drawing.Size(36, 14)
        Label8.TabIndex = 98
        Label8.Text = "42""  H"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_ElevatedWindow1.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_ElevatedWindow1.Image = CType(resources.GetObject("Ex_ElevatedWindow1.Image"), System.Drawing.Image)
        Ex_ElevatedWindow1.Location = New System.Drawing.Point(81, 147)
        Ex_ElevatedWindow1.Name = "Ex_ElevatedWindow1"
        Ex_ElevatedWindow1.Size = New System.Drawing.Size(56, 78)
        Ex_ElevatedWindow1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_ElevatedWindow1.TabIndex = 97
        Ex_ElevatedWindow1.TabStop = False
        Ex_ElevatedWindow1.Tag = "1"
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Cursor = System.Windows.Forms.Cursors.Default
        Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Label10.Location = New System.Drawing.Point(147, 231)
        Label10.Name = "Label10"
        Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label10.Size = New System.Drawing.Size(36, 14)
        Label10.TabIndex = 94
        Label10.Text = "51""  H"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Cursor = System.Windows.Forms.Cursors.Default
        Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Label11.Location = New System.Drawing.Point(213, 231)
        Label11.Name = "Label11"
        Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label11.Size = New System.Drawing.Size(36, 14)
        Label11.TabIndex = 93
        Label11.Text = "66""  H"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_ElevatedWindow0.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_ElevatedWindow0.Image = CType(resources.GetObject("Ex_ElevatedWindow0.Image"), System.Drawing.Image)
        Ex_ElevatedWindow0.Location = New System.Drawing.Point(15, 170)
        Ex_ElevatedWindow0.Name = "Ex_ElevatedWindow0"
        Ex_ElevatedWindow0.Size = New System.Drawing.Size(56, 55)
        Ex_ElevatedWindow0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_ElevatedWindow0.TabIndex = 92
        Ex_ElevatedWindow0.TabStop = False
        Ex_ElevatedWindow0.Tag = "0"
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.Transparent
        Label13.Cursor = System.Windows.Forms.Cursors.Default
        Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Label13.Location = New System.Drawing.Point(15, 231)
        Label13.Name = "Label13"
        Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label13.Size = New System.Drawing.Size(36, 14)
        Label13.TabIndex = 91
        Label13.Text = "29""  H"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_ElevatedWindow2.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_ElevatedWindow2.Image = CType(resources.GetObject("Ex_ElevatedWindow2.Image"), System.Drawing.Image)
        Ex_ElevatedWindow2.Location = New System.Drawing.Point(147, 124)
        Ex_ElevatedWindow2.Name = "Ex_ElevatedWindow2"
        Ex_ElevatedWindow2.Size = New System.Drawing.Size(56, 101)
        Ex_ElevatedWindow2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_ElevatedWindow2.TabIndex = 96
        Ex_ElevatedWindow2.TabStop = False
        Ex_ElevatedWindow2.Tag = "2"
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(33, 18)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(218, 13)
        Label14.TabIndex = 58
        Label14.Text = "Elevated Full-Height Window - Single Glazed"
        TabPage12.BackColor = System.Drawing.Color.White
        TabPage12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage12.Controls.Add(Ex_ElevatedDblWindow3)
        TabPage12.Controls.Add(Label15)
        TabPage12.Controls.Add(Ex_ElevatedDblWindow1)
        TabPage12.Controls.Add(Label16)
        TabPage12.Controls.Add(Label17)
        TabPage12.Controls.Add(Ex_ElevatedDblWindow0)
        TabPage12.Controls.Add(Label37)
        TabPage12.Controls.Add(Ex_ElevatedDblWindow2)
        TabPage12.Controls.Add(Label39)
        TabPage12.Location = New System.Drawing.Point(4, 22)
        TabPage12.Name = "TabPage12"
        TabPage12.Size = New System.Drawing.Size(282, 349)
        TabPage12.TabIndex = 1
        TabPage12.Text = "Full-Height Double Glazed"
        Ex_ElevatedDblWindow3.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_ElevatedDblWindow3.Image = CType(resources.GetObject("Ex_ElevatedDblWindow3.Image"), System.Drawing.Image)
        Ex_ElevatedDblWindow3.Location = New System.Drawing.Point(213, 103)
        Ex_ElevatedDblWindow3.Name = "Ex_ElevatedDblWindow3"
        Ex_ElevatedDblWindow3.Size = New System.Drawing.Size(56, 124)
        Ex_ElevatedDblWindow3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_ElevatedDblWindow3.TabIndex = 95
        Ex_ElevatedDblWindow3.TabStop = False
        Ex_ElevatedDblWindow3.Tag = "3"
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.Transparent
        Label15.Cursor = System.Windows.Forms.Cursors.Default
        Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Label15.Location = New System.Drawing.Point(81, 231)
        Label15.Name = "Label15"
        Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label15.Size = New System.Drawing.Size(36, 14)
        Label15.TabIndex = 98
        Label15.Text = "42""  H"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_ElevatedDblWindow1.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_ElevatedDblWindow1.Image = CType(resources.GetObject("Ex_ElevatedDblWindow1.Image"), System.Drawing.Image)
        Ex_ElevatedDblWindow1.Location = New System.Drawing.Point(81, 147)
        Ex_ElevatedDblWindow1.Name = "Ex_ElevatedDblWindow1"
        Ex_ElevatedDblWindow1.Size = New System.Drawing.Size(56, 78)
        Ex_ElevatedDblWindow1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_ElevatedDblWindow1.TabIndex = 97
        Ex_ElevatedDblWindow1.TabStop = False
        Ex_ElevatedDblWindow1.Tag = "1"
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.Transparent
        Label16.Cursor = System.Windows.Forms.Cursors.Default
        Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Label16.Location = New System.Drawing.Point(147, 231)
        Label16.Name = "Label16"
        Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label16.Size = New System.Drawing.Size(36, 14)
        Label16.TabIndex = 94
        Label16.Text = "51""  H"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.Color.Transparent
        Label17.Cursor = System.Windows.Forms.Cursors.Default
        Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Label17.Location = New System.Drawing.Point(213, 231)
        Label17.Name = "Label17"
        Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label17.Size = New System.Drawing.Size(36, 14)
        Label17.TabIndex = 93
        Label17.Text = "66""  H"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_ElevatedDblWindow0.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_ElevatedDblWindow0.Image = CType(resources.GetObject("Ex_ElevatedDblWindow0.Image"), System.Drawing.Image)
        Ex_ElevatedDblWindow0.Location = New System.Drawing.Point(15, 170)
        Ex_ElevatedDblWindow0.Name = "Ex_ElevatedDblWindow0"
        Ex_ElevatedDblWindow0.Size = New System.Drawing.Size(56, 55)
        Ex_ElevatedDblWindow0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_ElevatedDblWindow0.TabIndex = 92
        Ex_ElevatedDblWindow0.TabStop = False
        Ex_ElevatedDblWindow0.Tag = "0"
        Label37.AutoSize = True
        Label37.BackColor = System.Drawing.Color.Transparent
        Label37.Cursor = System.Windows.Forms.Cursors.Default
        Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Label37.Location = New System.Drawing.Point(15, 231)
        Label37.Name = "Label37"
        Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label37.Size = New System.Drawing.Size(36, 14)
        Label37.TabIndex = 91
        Label37.Text = "29""  H"
        Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_ElevatedDblWindow2.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_ElevatedDblWindow2.Image = CType(resources.GetObject("Ex_ElevatedDblWindow2.Image"), System.Drawing.Image)
        Ex_ElevatedDblWindow2.Location = New System.Drawing.Point(147, 124)
        Ex_ElevatedDblWindow2.Name = "Ex_ElevatedDblWindow2"
        Ex_ElevatedDblWindow2.Size = New System.Drawing.Size(56, 101)
        Ex_ElevatedDblWindow2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_ElevatedDblWindow2.TabIndex = 96
        Ex_ElevatedDblWindow2.TabStop = False
        Ex_ElevatedDblWindow2.Tag = "2"
        Label39.AutoSize = True
        Label39.Location = New System.Drawing.Point(31, 16)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(223, 13)
        Label39.TabIndex = 59
        Label39.Text = "Elevated Full-Height Window - Double Glazed"
        Tab_Page9.Controls.Add(tbElevatedPanelWall)
        Tab_Page9.Controls.Add(tbFlushPanelWall)
        Tab_Page9.Controls.Add(tbConvertiblePanelWall)
        Tab_Page9.Location = New System.Drawing.Point(326, 61)
        Tab_Page9.Name = "Tab_Page9"
        Tab_Page9.Padding = New System.Drawing.Point(27, 3)
        Tab_Page9.SelectedIndex = 0
        Tab_Page9.Size = New System.Drawing.Size(290, 375)
        Tab_Page9.TabIndex = 75
        Tab_Page9.Tag = "9"
        tbElevatedPanelWall.BackColor = System.Drawing.Color.White
        tbElevatedPanelWall.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tbElevatedPanelWall.Controls.Add(Label100)
        tbElevatedPanelWall.Controls.Add(Ex_Elevated_Wall3)
        tbElevatedPanelWall.Controls.Add(Label2)
        tbElevatedPanelWall.Controls.Add(Ex_Elevated_Wall1)
        tbElevatedPanelWall.Controls.Add(Label96)
        tbElevatedPanelWall.Controls.Add(Ex_Elevated_Wall2)
        tbElevatedPanelWall.Controls.Add(Ex_Elevated_Wall0)
        tbElevatedPanelWall.Controls.Add(Label101)
        tbElevatedPanelWall.Controls.Add(Label103)
        tbElevatedPanelWall.Location = New System.Drawing.Point(4, 22)
        tbElevatedPanelWall.Name = "tbElevatedPanelWall"
        tbElevatedPanelWall.Size = New System.Drawing.Size(282, 349)
        tbElevatedPanelWall.TabIndex = 1
        tbElevatedPanelWall.Text = "Elevated"
        Label100.AutoSize = True
        Label100.BackColor = System.Drawing.Color.Transparent
        Label100.Cursor = System.Windows.Forms.Cursors.Default
        Label100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Label100.Location = New System.Drawing.Point(68, 18)
        Label100.Name = "Label100"
        Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label100.Size = New System.Drawing.Size(144, 14)
        Label100.TabIndex = 92
        Label100.Text = "Elevated Panel Wall (UNPER)"
        Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_Elevated_Wall3.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_Elevated_Wall3.Image = CType(resources.GetObject("Ex_Elevated_Wall3.Image"), System.Drawing.Image)
        Ex_Elevated_Wall3.Location = New System.Drawing.Point(209, 99)
        Ex_Elevated_Wall3.Name = "Ex_Elevated_Wall3"
        Ex_Elevated_Wall3.Size = New System.Drawing.Size(56, 124)
        Ex_Elevated_Wall3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Elevated_Wall3.TabIndex = 74
        Ex_Elevated_Wall3.TabStop = False
        Ex_Elevated_Wall3.Tag = "3"
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Cursor = System.Windows.Forms.Cursors.Default
        Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Label2.Location = New System.Drawing.Point(77, 227)
        Label2.Name = "Label2"
        Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label2.Size = New System.Drawing.Size(36, 14)
        Label2.TabIndex = 80
        Label2.Text = "42""  H"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_Elevated_Wall1.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_Elevated_Wall1.Image = CType(resources.GetObject("Ex_Elevated_Wall1.Image"), System.Drawing.Image)
        Ex_Elevated_Wall1.Location = New System.Drawing.Point(77, 143)
        Ex_Elevated_Wall1.Name = "Ex_Elevated_Wall1"
        Ex_Elevated_Wall1.Size = New System.Drawing.Size(56, 78)
        Ex_Elevated_Wall1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Elevated_Wall1.TabIndex = 79
        Ex_Elevated_Wall1.TabStop = False
        Ex_Elevated_Wall1.Tag = "1"
        Label96.AutoSize = True
        Label96.BackColor = System.Drawing.Color.Transparent
        Label96.Cursor = System.Windows.Forms.Cursors.Default
        Label96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Label96.Location = New System.Drawing.Point(143, 227)
        Label96.Name = "Label96"
        Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label96.Size = New System.Drawing.Size(36, 14)
        Label96.TabIndex = 78
        Label96.Text = "51""  H"
        Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_Elevated_Wall2.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_Elevated_Wall2.Image = CType(resources.GetObject("Ex_Elevated_Wall2.Image"), System.Drawing.Image)
        Ex_Elevated_Wall2.Location = New System.Drawing.Point(143, 120)
        Ex_Elevated_Wall2.Name = "Ex_Elevated_Wall2"
        Ex_Elevated_Wall2.Size = New System.Drawing.Size(56, 101)
        Ex_Elevated_Wall2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Elevated_Wall2.TabIndex = 76
        Ex_Elevated_Wall2.TabStop = False
        Ex_Elevated_Wall2.Tag = "2"
        Ex_Elevated_Wall0.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_Elevated_Wall0.Image = CType(resources.GetObject("Ex_Elevated_Wall0.Image"), System.Drawing.Image)
        Ex_Elevated_Wall0.Location = New System.Drawing.Point(11, 166)
        Ex_Elevated_Wall0.Name = "Ex_Elevated_Wall0"
        Ex_Elevated_Wall0.Size = New System.Drawing.Size(56, 55)
        Ex_Elevated_Wall0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Elevated_Wall0.TabIndex = 73
        Ex_Elevated_Wall0.TabStop = False
        Ex_Elevated_Wall0.Tag = "0"
        Label101.AutoSize = True
        Label101.BackColor = System.Drawing.Color.Transparent
        Label101.Cursor = System.Windows.Forms.Cursors.Default
        Label101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Label101.Location = New System.Drawing.Point(209, 227)
        Label101.Name = "Label101"
        Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label101.Size = New System.Drawing.Size(36, 14)
        Label101.TabIndex = 67
        Label101.Text = "66""  H"
        Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label103.AutoSize = True
        Label103.BackColor = System.Drawing.Color.Transparent
        Label103.Cursor = System.Windows.Forms.Cursors.Default
        Label103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label103.ForeColor = System.Drawing.SystemColors.ControlText
        Label103.Location = New System.Drawing.Point(11, 227)
        Label103.Name = "Label103"
        Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label103.Size = New System.Drawing.Size(36, 14)
        Label103.TabIndex = 65
        Label103.Text = "29""  H"
        Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        tbFlushPanelWall.BackColor = System.Drawing.Color.White
        tbFlushPanelWall.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tbFlushPanelWall.Controls.Add(Label93)
        tbFlushPanelWall.Controls.Add(Ex_Flush_Wall3)
        tbFlushPanelWall.Controls.Add(Label118)
        tbFlushPanelWall.Controls.Add(Ex_Flush_Wall1)
        tbFlushPanelWall.Controls.Add(Label120)
        tbFlushPanelWall.Controls.Add(Label121)
        tbFlushPanelWall.Controls.Add(Ex_Flush_Wall0)
        tbFlushPanelWall.Controls.Add(Label97)
        tbFlushPanelWall.Controls.Add(Ex_Flush_Wall2)
        tbFlushPanelWall.Location = New System.Drawing.Point(4, 22)
        tbFlushPanelWall.Name = "tbFlushPanelWall"
        tbFlushPanelWall.Size = New System.Drawing.Size(282, 349)
        tbFlushPanelWall.TabIndex = 2
        tbFlushPanelWall.Text = "Flush"
        Label93.AutoSize = True
        Label93.BackColor = System.Drawing.Color.Transparent
        Label93.Cursor = System.Windows.Forms.Cursors.Default
        Label93.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Label93.Location = New System.Drawing.Point(76, 18)
        Label93.Name = "Label93"
        Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label93.Size = New System.Drawing.Size(129, 14)
        Label93.TabIndex = 91
        Label93.Text = "Flush Panel Wall (UNPFR)"
        Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_Flush_Wall3.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_Flush_Wall3.Image = CType(resources.GetObject("Ex_Flush_Wall3.Image"), System.Drawing.Image)
        Ex_Flush_Wall3.Location = New System.Drawing.Point(209, 99)
        Ex_Flush_Wall3.Name = "Ex_Flush_Wall3"
        Ex_Flush_Wall3.Size = New System.Drawing.Size(56, 124)
        Ex_Flush_Wall3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Flush_Wall3.TabIndex = 86
        Ex_Flush_Wall3.TabStop = False
        Ex_Flush_Wall3.Tag = "3"
        Label118.AutoSize = True
        Label118.BackColor = System.Drawing.Color.Transparent
        Label118.Cursor = System.Windows.Forms.Cursors.Default
        Label118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Label118.Location = New System.Drawing.Point(77, 227)
        Label118.Name = "Label118"
        Label118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label118.Size = New System.Drawing.Size(36, 14)
        Label118.TabIndex = 90
        Label118.Text = "42""  H"
        Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_Flush_Wall1.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_Flush_Wall1.Image = CType(resources.GetObject("Ex_Flush_Wall1.Image"), System.Drawing.Image)
        Ex_Flush_Wall1.Location = New System.Drawing.Point(77, 143)
        Ex_Flush_Wall1.Name = "Ex_Flush_Wall1"
        Ex_Flush_Wall1.Size = New System.Drawing.Size(56, 78)
        Ex_Flush_Wall1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Flush_Wall1.TabIndex = 89
        Ex_Flush_Wall1.TabStop = False
        Ex_Flush_Wall1.Tag = "1"
        Label120.AutoSize = True
        Label120.BackColor = System.Drawing.Color.Transparent
        Label120.Cursor = System.Windows.Forms.Cursors.Default
        Label120.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Label120.Location = New System.Drawing.Point(143, 227)
        Label120.Name = "Label120"
        Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label120.Size = New System.Drawing.Size(36, 14)
        Label120.TabIndex = 84
        Label120.Text = "51""  H"
        Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label121.AutoSize = True
        Label121.BackColor = System.Drawing.Color.Transparent
        Label121.Cursor = System.Windows.Forms.Cursors.Default
        Label121.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Label121.Location = New System.Drawing.Point(209, 227)
        Label121.Name = "Label121"
        Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label121.Size = New System.Drawing.Size(36, 14)
        Label121.TabIndex = 83
        Label121.Text = "66""  H"
        Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_Flush_Wall0.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_Flush_Wall0.Image = CType(resources.GetObject("Ex_Flush_Wall0.Image"), System.Drawing.Image)
        Ex_Flush_Wall0.Location = New System.Drawing.Point(11, 166)
        Ex_Flush_Wall0.Name = "Ex_Flush_Wall0"
        Ex_Flush_Wall0.Size = New System.Drawing.Size(56, 55)
        Ex_Flush_Wall0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Flush_Wall0.TabIndex = 75
        Ex_Flush_Wall0.TabStop = False
        Ex_Flush_Wall0.Tag = "0"
        Label97.AutoSize = True
        Label97.BackColor = System.Drawing.Color.Transparent
        Label97.Cursor = System.Windows.Forms.Cursors.Default
        Label97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Label97.Location = New System.Drawing.Point(11, 227)
        Label97.Name = "Label97"
        Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label97.Size = New System.Drawing.Size(36, 14)
        Label97.TabIndex = 74
        Label97.Text = "29""  H"
        Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_Flush_Wall2.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_Flush_Wall2.Image = CType(resources.GetObject("Ex_Flush_Wall2.Image"), System.Drawing.Image)
        Ex_Flush_Wall2.Location = New System.Drawing.Point(143, 120)
        Ex_Flush_Wall2.Name = "Ex_Flush_Wall2"
        Ex_Flush_Wall2.Size = New System.Drawing.Size(56, 101)
        Ex_Flush_Wall2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Flush_Wall2.TabIndex = 87
        Ex_Flush_Wall2.TabStop = False
        Ex_Flush_Wall2.Tag = "2"
        tbConvertiblePanelWall.BackColor = System.Drawing.Color.White
        tbConvertiblePanelWall.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tbConvertiblePanelWall.Controls.Add(Label102)
        tbConvertiblePanelWall.Controls.Add(Ex_Convertible_Wall3)
        tbConvertiblePanelWall.Controls.Add(Label104)
        tbConvertiblePanelWall.Controls.Add(Ex_Convertible_Wall1)
        tbConvertiblePanelWall.Controls.Add(Label105)
        tbConvertiblePanelWall.Controls.Add(Label106)
        tbConvertiblePanelWall.Controls.Add(Ex_Convertible_Wall0)
        tbConvertiblePanelWall.Controls.Add(Label108)
        tbConvertiblePanelWall.Controls.Add(Ex_Convertible_Wall2)
        tbConvertiblePanelWall.Location = New System.Drawing.Point(4, 22)
        tbConvertiblePanelWall.Name = "tbConvertiblePanelWall"
        tbConvertiblePanelWall.Size = New System.Drawing.Size(282, 349)
        tbConvertiblePanelWall.TabIndex = 3
        tbConvertiblePanelWall.Text = "Convertible"
        Label102.AutoSize = True
        Label102.BackColor = System.Drawing.Color.Transparent
        Label102.Cursor = System.Windows.Forms.Cursors.Default
        Label102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Label102.Location = New System.Drawing.Point(65, 18)
        Label102.Name = "Label102"
        Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label102.Size = New System.Drawing.Size(151, 14)
        Label102.TabIndex = 100
        Label102.Text = "Convertible Panel Wall (UNPC)"
        Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_Convertible_Wall3.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_Convertible_Wall3.Image = CType(resources.GetObject("Ex_Convertible_Wall3.Image"), System.Drawing.Image)
        Ex_Convertible_Wall3.Location = New System.Drawing.Point(209, 99)
        Ex_Convertible_Wall3.Name = "Ex_Convertible_Wall3"
        Ex_Convertible_Wall3.Size = New System.Drawing.Size(56, 124)
        Ex_Convertible_Wall3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Convertible_Wall3.TabIndex = 96
        Ex_Convertible_Wall3.TabStop = False
        Ex_Convertible_Wall3.Tag = "3"
        Label104.AutoSize = True
        Label104.BackColor = System.Drawing.Color.Transparent
        Label104.Cursor = System.Windows.Forms.Cursors.Default
        Label104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Label104.Location = New System.Drawing.Point(77, 227)
        Label104.Name = "Label104"
        Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label104.Size = New System.Drawing.Size(36, 14)
        Label104.TabIndex = 99
        Label104.Text = "42""  H"
        Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_Convertible_Wall1.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_Convertible_Wall1.Image = CType(resources.GetObject("Ex_Convertible_Wall1.Image"), System.Drawing.Image)
        Ex_Convertible_Wall1.Location = New System.Drawing.Point(77, 143)
        Ex_Convertible_Wall1.Name = "Ex_Convertible_Wall1"
        Ex_Convertible_Wall1.Size = New System.Drawing.Size(56, 78)
        Ex_Convertible_Wall1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Convertible_Wall1.TabIndex = 98
        Ex_Convertible_Wall1.TabStop = False
        Ex_Convertible_Wall1.Tag = "1"
        Label105.AutoSize = True
        Label105.BackColor = System.Drawing.Color.Transparent
        Label105.Cursor = System.Windows.Forms.Cursors.Default
        Label105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Label105.Location = New System.Drawing.Point(143, 227)
        Label105.Name = "Label105"
        Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label105.Size = New System.Drawing.Size(36, 14)
        Label105.TabIndex = 95
        Label105.Text = "51""  H"
        Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label106.AutoSize = True
        Label106.BackColor = System.Drawing.Color.Transparent
        Label106.Cursor = System.Windows.Forms.Cursors.Default
        Label106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Label106.Location = New System.Drawing.Point(209, 227)
        Label106.Name = "Label106"
        Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label106.Size = New System.Drawing.Size(36, 14)
        Label106.TabIndex = 94
        Label106.Text = "66""  H"
        Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_Convertible_Wall0.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_Convertible_Wall0.Image = CType(resources.GetObject("Ex_Convertible_Wall0.Image"), System.Drawing.Image)
        Ex_Convertible_Wall0.Location = New System.Drawing.Point(11, 166)
        Ex_Convertible_Wall0.Name = "Ex_Convertible_Wall0"
        Ex_Convertible_Wall0.Size = New System.Drawing.Size(56, 55)
        Ex_Convertible_Wall0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Convertible_Wall0.TabIndex = 93
        Ex_Convertible_Wall0.TabStop = False
        Ex_Convertible_Wall0.Tag = "0"
        Label108.AutoSize = True
        Label108.BackColor = System.Drawing.Color.Transparent
        Label108.Cursor = System.Windows.Forms.Cursors.Default
        Label108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Label108.Location = New System.Drawing.Point(11, 227)
        Label108.Name = "Label108"
        Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label108.Size = New System.Drawing.Size(36, 14)
        Label108.TabIndex = 92
        Label108.Text = "29""  H"
        Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_Convertible_Wall2.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_Convertible_Wall2.Image = CType(resources.GetObject("Ex_Convertible_Wall2.Image"), System.Drawing.Image)
        Ex_Convertible_Wall2.Location = New System.Drawing.Point(143, 120)
        Ex_Convertible_Wall2.Name = "Ex_Convertible_Wall2"
        Ex_Convertible_Wall2.Size = New System.Drawing.Size(56, 101)
        Ex_Convertible_Wall2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_Convertible_Wall2.TabIndex = 97
        Ex_Convertible_Wall2.TabStop = False
        Ex_Convertible_Wall2.Tag = "2"
        Tab_Page11.Controls.Add(TabPage15)
        Tab_Page11.Controls.Add(TabPage7)
        Tab_Page11.Location = New System.Drawing.Point(326, 61)
        Tab_Page11.Name = "Tab_Page11"
        Tab_Page11.Padding = New System.Drawing.Point(11, 3)
        Tab_Page11.SelectedIndex = 0
        Tab_Page11.Size = New System.Drawing.Size(290, 375)
        Tab_Page11.TabIndex = 77
        Tab_Page11.TabStop = False
        Tab_Page11.Tag = "11"
        Tab_Page11.Visible = False
        TabPage15.BackColor = System.Drawing.Color.White
        TabPage15.Controls.Add(Ex_FlushSglWindow3)
        TabPage15.Controls.Add(Label24)
        TabPage15.Controls.Add(Ex_FlushSglWindow1)
        TabPage15.Controls.Add(Label25)
        TabPage15.Controls.Add(Label28)
        TabPage15.Controls.Add(Ex_FlushSglWindow0)
        TabPage15.Controls.Add(Label29)
        TabPage15.Controls.Add(Ex_FlushSglWindow2)
        TabPage15.Controls.Add(Label3)
        TabPage15.Location = New System.Drawing.Point(4, 22)
        TabPage15.Name = "TabPage15"
        TabPage15.Padding = New System.Windows.Forms.Padding(3)
        TabPage15.Size = New System.Drawing.Size(282, 349)
        TabPage15.TabIndex = 0
        TabPage15.Text = "Full-Height Single Glazed"
        Ex_FlushSglWindow3.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_FlushSglWindow3.Image = CType(resources.GetObject("Ex_FlushSglWindow3.Image"), System.Drawing.Image)
        Ex_FlushSglWindow3.Location = New System.Drawing.Point(213, 103)
        Ex_FlushSglWindow3.Name = "Ex_FlushSglWindow3"
        Ex_FlushSglWindow3.Size = New System.Drawing.Size(56, 124)
        Ex_FlushSglWindow3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_FlushSglWindow3.TabIndex = 95
        Ex_FlushSglWindow3.TabStop = False
        Ex_FlushSglWindow3.Tag = "3"
        Label24.AutoSize = True
        Label24.BackColor = System.Drawing.Color.Transparent
        Label24.Cursor = System.Windows.Forms.Cursors.Default
        Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Label24.Location = New System.Drawing.Point(81, 231)
        Label24.Name = "Label24"
        Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label24.Size = New System.Drawing.Size(36, 14)
        Label24.TabIndex = 98
        Label24.Text = "42""  H"
        Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_FlushSglWindow1.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_FlushSglWindow1.Image = CType(resources.GetObject("Ex_FlushSglWindow1.Image"), System.Drawing.Image)
        Ex_FlushSglWindow1.Location = New System.Drawing.Point(81, 147)
        Ex_FlushSglWindow1.Name = "Ex_FlushSglWindow1"
        Ex_FlushSglWindow1.Size = New System.Drawing.Size(56, 78)
        Ex_FlushSglWindow1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_FlushSglWindow1.TabIndex = 97
        Ex_FlushSglWindow1.TabStop = False
        Ex_FlushSglWindow1.Tag = "1"
        Label25.AutoSize = True
        Label25.BackColor = System.Drawing.Color.Transparent
        Label25.Cursor = System.Windows.Forms.Cursors.Default
        Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Label25.Location = New System.Drawing.Point(147, 231)
        Label25.Name = "Label25"
        Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label25.Size = New System.Drawing.Size(36, 14)
        Label25.TabIndex = 94
        Label25.Text = "51""  H"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label28.AutoSize = True
        Label28.BackColor = System.Drawing.Color.Transparent
        Label28.Cursor = System.Windows.Forms.Cursors.Default
        Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Label28.Location = New System.Drawing.Point(213, 231)
        Label28.Name = "Label28"
        Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label28.Size = New System.Drawing.Size(36, 14)
        Label28.TabIndex = 93
        Label28.Text = "66""  H"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_FlushSglWindow0.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_FlushSglWindow0.Image = CType(resources.GetObject("Ex_FlushSglWindow0.Image"), System.Drawing.Image)
        Ex_FlushSglWindow0.Location = New System.Drawing.Point(15, 170)
        Ex_FlushSglWindow0.Name = "Ex_FlushSglWindow0"
        Ex_FlushSglWindow0.Size = New System.Drawing.Size(56, 55)
        Ex_FlushSglWindow0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_FlushSglWindow0.TabIndex = 92
        Ex_FlushSglWindow0.TabStop = False
        Ex_FlushSglWindow0.Tag = "0"
        Label29.AutoSize = True
        Label29.BackColor = System.Drawing.Color.Transparent
        Label29.Cursor = System.Windows.Forms.Cursors.Default
        Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Label29.Location = New System.Drawing.Point(15, 231)
        Label29.Name = "Label29"
        Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label29.Size = New System.Drawing.Size(36, 14)
        Label29.TabIndex = 91
        Label29.Text = "29""  H"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_FlushSglWindow2.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_FlushSglWindow2.Image = CType(resources.GetObject("Ex_FlushSglWindow2.Image"), System.Drawing.Image)
        Ex_FlushSglWindow2.Location = New System.Drawing.Point(147, 124)
        Ex_FlushSglWindow2.Name = "Ex_FlushSglWindow2"
        Ex_FlushSglWindow2.Size = New System.Drawing.Size(56, 101)
        Ex_FlushSglWindow2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_FlushSglWindow2.TabIndex = 96
        Ex_FlushSglWindow2.TabStop = False
        Ex_FlushSglWindow2.Tag = "2"
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(42, 18)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(201, 13)
        Label3.TabIndex = 58
        Label3.Text = "Flush Full-Height Window - Single Glazed"
        TabPage7.BackColor = System.Drawing.Color.White
        TabPage7.Controls.Add(Ex_FlushDblWindow3)
        TabPage7.Controls.Add(Label20)
        TabPage7.Controls.Add(Ex_FlushDblWindow1)
        TabPage7.Controls.Add(Label21)
        TabPage7.Controls.Add(Label22)
        TabPage7.Controls.Add(Ex_FlushDblWindow0)
        TabPage7.Controls.Add(Label23)
        TabPage7.Controls.Add(Ex_FlushDblWindow2)
        TabPage7.Controls.Add(Label4)
        TabPage7.Location = New System.Drawing.Point(4, 22)
        TabPage7.Name = "TabPage7"
        TabPage7.Size = New System.Drawing.Size(282, 349)
        TabPage7.TabIndex = 1
        TabPage7.Text = "Full-Height Double Glazed"
        Ex_FlushDblWindow3.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_FlushDblWindow3.Image = CType(resources.GetObject("Ex_FlushDblWindow3.Image"), System.Drawing.Image)
        Ex_FlushDblWindow3.Location = New System.Drawing.Point(213, 103)
        Ex_FlushDblWindow3.Name = "Ex_FlushDblWindow3"
        Ex_FlushDblWindow3.Size = New System.Drawing.Size(56, 124)
        Ex_FlushDblWindow3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_FlushDblWindow3.TabIndex = 95
        Ex_FlushDblWindow3.TabStop = False
        Ex_FlushDblWindow3.Tag = "3"
        Label20.AutoSize = True
        Label20.BackColor = System.Drawing.Color.Transparent
        Label20.Cursor = System.Windows.Forms.Cursors.Default
        Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Label20.Location = New System.Drawing.Point(81, 231)
        Label20.Name = "Label20"
        Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label20.Size = New System.Drawing.Size(36, 14)
        Label20.TabIndex = 98
        Label20.Text = "42""  H"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Ex_FlushDblWindow1.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_FlushDblWindow1.Image = CType(resources.GetObject("Ex_FlushDblWindow1.Image"), System.Drawing.Image)
        Ex_FlushDblWindow1.Location = New System.Drawing.Point(81, 147)
        Ex_FlushDblWindow1.Name = "Ex_FlushDblWindow1"
        Ex_FlushDblWindow1.Size = New System.Drawing.Size(56, 78)
        Ex_FlushDblWindow1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Ex_FlushDblWindow1.TabIndex = 97
        Ex_FlushDblWindow1.TabStop = False
        Ex_FlushDblWindow1.Tag = "1"
    End Sub

End Class
