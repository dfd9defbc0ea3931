Option Strict Off
Option Explicit On

Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.pnlType.Controls.Add(Me.pnlLabel3)
        Me.pnlType.Controls.Add(Me.pnlSideLabel)
        Me.pnlType.Controls.Add(Me.InsidePanel_1)
        Me.pnlType.Controls.Add(Me.OutsidePanel_1)
        Me.pnlType.Controls.Add(Me.InsidePanel_2)
        Me.pnlType.Controls.Add(Me.OutsidePanel_2)
        Me.pnlType.Controls.Add(Me.OutsidePanel_3)
        Me.pnlType.Controls.Add(Me.OutsidePanel_4)
        Me.pnlType.Controls.Add(Me.InsidePanel_raceway)
        Me.pnlType.Controls.Add(Me.InsidePanel_4)
        Me.pnlType.Controls.Add(Me.OutsidePanel_raceway)
        Me.pnlType.Controls.Add(Me.InsidePanel_3)
        Me.pnlType.Controls.Add(Me.OutsidePanel_0)
        Me.pnlType.Controls.Add(Me.InsidePanel_0)
        Me.pnlType.Location = New System.Drawing.Point(35, 75)
        Me.pnlType.Name = "pnlType"
        Me.pnlType.Size = New System.Drawing.Size(325, 339)
        Me.pnlType.TabIndex = 185
        '
        'pnlTopTrim
        '
        Me.pnlTopTrim.BackColor = System.Drawing.Color.White
        Me.pnlTopTrim.Controls.Add(Me.picTopTrimOption)
        Me.pnlTopTrim.Controls.Add(Me.lblTopTrimText)
        Me.pnlTopTrim.Controls.Add(Me.lblTopTrim)
        Me.pnlTopTrim.Location = New System.Drawing.Point(0, 0)
        Me.pnlTopTrim.Name = "pnlTopTrim"
        Me.pnlTopTrim.Size = New System.Drawing.Size(243, 16)
        Me.pnlTopTrim.TabIndex = 191
        '
        'picTopTrimOption
        '
        Me.picTopTrimOption.BackColor = System.Drawing.Color.Transparent
        Me.picTopTrimOption.ContextMenuStrip = Me.mnuPopupPanel
        Me.picTopTrimOption.Location = New System.Drawing.Point(228, 2)
        Me.picTopTrimOption.Name = "picTopTrimOption"
        Me.picTopTrimOption.Size = New System.Drawing.Size(11, 11)
        Me.picTopTrimOption.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTopTrimOption.TabIndex = 184
        Me.picTopTrimOption.TabStop = False
        Me.picTopTrimOption.Tag = "0"
        '
        'lblTopTrimText
        '
        Me.lblTopTrimText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopTrimText.ForeColor = System.Drawing.Color.Black
        Me.lblTopTrimText.Location = New System.Drawing.Point(1, 1)
        Me.lblTopTrimText.Name = "lblTopTrimText"
        Me.lblTopTrimText.Size = New System.Drawing.Size(116, 14)
        Me.lblTopTrimText.TabIndex = 175
        Me.lblTopTrimText.Text = "Top Trim"
        Me.lblTopTrimText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTopTrim
        '
        Me.lblTopTrim.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTopTrim.AutoSize = True
        Me.lblTopTrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTopTrim.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopTrim.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTopTrim.Location = New System.Drawing.Point(127, 1)
        Me.lblTopTrim.Name = "lblTopTrim"
        Me.lblTopTrim.Size = New System.Drawing.Size(14, 14)
        Me.lblTopTrim.TabIndex = 169
        Me.lblTopTrim.Text = "N"
        '
        'pnlLabel0
        '
        Me.pnlLabel0.Controls.Add(Me.outsidePic_0)
        Me.pnlLabel0.Controls.Add(Me.lblPanelOut0)
        Me.pnlLabel0.Location = New System.Drawing.Point(243, 300)
        Me.pnlLabel0.Name = "pnlLabel0"
        Me.pnlLabel0.Size = New System.Drawing.Size(82, 16)
        Me.pnlLabel0.TabIndex = 197
        Me.pnlLabel0.Tag = "0"
        Me.pnlLabel0.Visible = False
        '
        'outsidePic_0
        '
        Me.outsidePic_0.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_0.Location = New System.Drawing.Point(69, 2)
        Me.outsidePic_0.Name = "outsidePic_0"
        Me.outsidePic_0.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_0.TabIndex = 181
        Me.outsidePic_0.TabStop = False
        Me.outsidePic_0.Tag = "0"
        '
        'lblPanelOut0
        '
        Me.lblPanelOut0.AutoSize = True
        Me.lblPanelOut0.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut0.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut0.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut0.Location = New System.Drawing.Point(1, 1)
        Me.lblPanelOut0.Name = "lblPanelOut0"
        Me.lblPanelOut0.Size = New System.Drawing.Size(74, 14)
        Me.lblPanelOut0.TabIndex = 176
        Me.lblPanelOut0.Tag = "0"
        Me.lblPanelOut0.Text = "Modular Panel"
        Me.lblPanelOut0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlLabel4
        '
        Me.pnlLabel4.Controls.Add(Me.outsidePic_4)
        Me.pnlLabel4.Controls.Add(Me.lblPanelOut4)
        Me.pnlLabel4.Location = New System.Drawing.Point(243, 208)
        Me.pnlLabel4.Name = "pnlLabel4"
        Me.pnlLabel4.Size = New System.Drawing.Size(82, 16)
        Me.pnlLabel4.TabIndex = 196
        Me.pnlLabel4.Tag = "4"
        Me.pnlLabel4.Visible = False
        '
        'outsidePic_4
        '
        Me.outsidePic_4.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_4.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_4.Location = New System.Drawing.Point(69, 2)
        Me.outsidePic_4.Name = "outsidePic_4"
        Me.outsidePic_4.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_4.TabIndex = 182
        Me.outsidePic_4.TabStop = False
        Me.outsidePic_4.Tag = "4"
        '
        'lblPanelOut4
        '
        Me.lblPanelOut4.AutoSize = True
        Me.lblPanelOut4.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut4.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut4.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut4.Location = New System.Drawing.Point(1, 1)
        Me.lblPanelOut4.Name = "lblPanelOut4"
        Me.lblPanelOut4.Size = New System.Drawing.Size(51, 14)
        Me.lblPanelOut4.TabIndex = 177
        Me.lblPanelOut4.Tag = "4"
        Me.lblPanelOut4.Text = "Add - On"
        Me.lblPanelOut4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlLabel1
        '
        Me.pnlLabel1.Controls.Add(Me.outsidePic_1)
        Me.pnlLabel1.Controls.Add(Me.lblPanelOut1)
        Me.pnlLabel1.Location = New System.Drawing.Point(243, 282)
        Me.pnlLabel1.Name = "pnlLabel1"
        Me.pnlLabel1.Size = New System.Drawing.Size(82, 16)
        Me.pnlLabel1.TabIndex = 195
        Me.pnlLabel1.Tag = "1"
        Me.pnlLabel1.Visible = False
        '
        'outsidePic_1
        '
        Me.outsidePic_1.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_1.Location = New System.Drawing.Point(69, 2)
        Me.outsidePic_1.Name = "outsidePic_1"
        Me.outsidePic_1.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_1.TabIndex = 182
        Me.outsidePic_1.TabStop = False
        Me.outsidePic_1.Tag = "1"
        '
        'lblPanelOut1
        '
        Me.lblPanelOut1.AutoSize = True
        Me.lblPanelOut1.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut1.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut1.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut1.Location = New System.Drawing.Point(1, 1)
        Me.lblPanelOut1.Name = "lblPanelOut1"
        Me.lblPanelOut1.Size = New System.Drawing.Size(51, 14)
        Me.lblPanelOut1.TabIndex = 177
        Me.lblPanelOut1.Tag = "1"
        Me.lblPanelOut1.Text = "Add - On"
        Me.lblPanelOut1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlLabel2
        '
        Me.pnlLabel2.Controls.Add(Me.outsidePic_2)
        Me.pnlLabel2.Controls.Add(Me.lblPanelOut2)
        Me.pnlLabel2.Location = New System.Drawing.Point(243, 257)
        Me.pnlLabel2.Name = "pnlLabel2"
        Me.pnlLabel2.Size = New System.Drawing.Size(82, 16)
        Me.pnlLabel2.TabIndex = 194
        Me.pnlLabel2.Tag = "2"
        Me.pnlLabel2.Visible = False
        '
        'outsidePic_2
        '
        Me.outsidePic_2.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_2.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_2.Location = New System.Drawing.Point(69, 2)
        Me.outsidePic_2.Name = "outsidePic_2"
        Me.outsidePic_2.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_2.TabIndex = 182
        Me.outsidePic_2.TabStop = False
        Me.outsidePic_2.Tag = "2"
        '
        'lblPanelOut2
        '
        Me.lblPanelOut2.AutoSize = True
        Me.lblPanelOut2.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut2.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut2.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut2.Location = New System.Drawing.Point(1, 1)
        Me.lblPanelOut2.Name = "lblPanelOut2"
        Me.lblPanelOut2.Size = New System.Drawing.Size(51, 14)
        Me.lblPanelOut2.TabIndex = 177
        Me.lblPanelOut2.Tag = "2"
        Me.lblPanelOut2.Text = "Add - On"
        Me.lblPanelOut2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlLabel3
        '
        Me.pnlLabel3.Controls.Add(Me.outsidePic_3)
        Me.pnlLabel3.Controls.Add(Me.lblPanelOut3)
        Me.pnlLabel3.Location = New System.Drawing.Point(243, 231)
        Me.pnlLabel3.Name = "pnlLabel3"
        Me.pnlLabel3.Size = New System.Drawing.Size(82, 16)
        Me.pnlLabel3.TabIndex = 193
        Me.pnlLabel3.Tag = "3"
        Me.pnlLabel3.Visible = False
        '
        'outsidePic_3
        '
        Me.outsidePic_3.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_3.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_3.Location = New System.Drawing.Point(69, 2)
        Me.outsidePic_3.Name = "outsidePic_3"
        Me.outsidePic_3.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_3.TabIndex = 183
        Me.outsidePic_3.TabStop = False
        Me.outsidePic_3.Tag = "3"
        '
        'lblPanelOut3
        '
        Me.lblPanelOut3.AutoSize = True
        Me.lblPanelOut3.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut3.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut3.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut3.Location = New System.Drawing.Point(1, 1)
        Me.lblPanelOut3.Name = "lblPanelOut3"
        Me.lblPanelOut3.Size = New System.Drawing.Size(57, 14)
        Me.lblPanelOut3.TabIndex = 177
        Me.lblPanelOut3.Tag = "3"
        Me.lblPanelOut3.Text = "Add - On3"
        Me.lblPanelOut3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlSideLabel
        '
        Me.pnlSideLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSideLabel.Controls.Add(Me.lblInside)
        Me.pnlSideLabel.Controls.Add(Me.lblOutside)
        Me.pnlSideLabel.Controls.Add(Me.lblDoorSwing)
        Me.pnlSideLabel.Location = New System.Drawing.Point(1, 323)
        Me.pnlSideLabel.Name = "pnlSideLabel"
        Me.pnlSideLabel.Size = New System.Drawing.Size(243, 16)
        Me.pnlSideLabel.TabIndex = 190
        '
        'lblInside
        '
        Me.lblInside.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInside.AutoSize = True
        Me.lblInside.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInside.ForeColor = System.Drawing.Color.Black
        Me.lblInside.Location = New System.Drawing.Point(167, 1)
        Me.lblInside.Name = "lblInside"
        Me.lblInside.Size = New System.Drawing.Size(35, 13)
        Me.lblInside.TabIndex = 8
        Me.lblInside.Text = "Inside"
        '
        'lblOutside
        '
        Me.lblOutside.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOutside.AutoSize = True
        Me.lblOutside.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutside.ForeColor = System.Drawing.Color.Black
        Me.lblOutside.Location = New System.Drawing.Point(39, 1)
        Me.lblOutside.Name = "lblOutside"
        Me.lblOutside.Size = New System.Drawing.Size(43, 13)
        Me.lblOutside.TabIndex = 7
        Me.lblOutside.Text = "Outside"
        '
        'lblDoorSwing
        '
        Me.lblDoorSwing.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDoorSwing.AutoSize = True
        Me.lblDoorSwing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDoorSwing.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDoorSwing.ForeColor = System.Drawing.Color.DarkRed
        Me.lblDoorSwing.Location = New System.Drawing.Point(114, 1)
        Me.lblDoorSwing.Name = "lblDoorSwing"
        Me.lblDoorSwing.Size = New System.Drawing.Size(14, 14)
        Me.lblDoorSwing.TabIndex = 170
        Me.lblDoorSwing.Text = "L"
        Me.lblDoorSwing.Visible = False
        '
        'InsidePanel_1
        '
        Me.InsidePanel_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsidePanel_1.BackgroundImage = CType(resources.GetObject("InsidePanel_1.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_1.Location = New System.Drawing.Point(125, 125)
        Me.InsidePanel_1.Name = "InsidePanel_1"
        Me.InsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_1.Size = New System.Drawing.Size(118, 90)
        Me.InsidePanel_1.TabIndex = 156
        Me.InsidePanel_1.Tag = "1"
        Me.InsidePanel_1.Visible = False
        '
        'OutsidePanel_1
        '
        Me.OutsidePanel_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutsidePanel_1.BackgroundImage = CType(resources.GetObject("OutsidePanel_1.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_1.Location = New System.Drawing.Point(1, 152)
        Me.OutsidePanel_1.Name = "OutsidePanel_1"
        Me.OutsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_1.Size = New System.Drawing.Size(118, 45)
        Me.OutsidePanel_1.TabIndex = 168
        Me.OutsidePanel_1.Tag = "1"
        Me.OutsidePanel_1.Visible = False
        '
        'InsidePanel_2
        '
        Me.InsidePanel_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsidePanel_2.BackgroundImage = CType(resources.GetObject("InsidePanel_2.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_2.Location = New System.Drawing.Point(125, 17)
        Me.InsidePanel_2.Name = "InsidePanel_2"
        Me.InsidePanel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_2.Size = New System.Drawing.Size(118, 45)
        Me.InsidePanel_2.TabIndex = 155
        Me.InsidePanel_2.Tag = "2"
        Me.InsidePanel_2.Visible = False
        '
        'OutsidePanel_2
        '
        Me.OutsidePanel_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutsidePanel_2.BackgroundImage = CType(resources.GetObject("OutsidePanel_2.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_2.Location = New System.Drawing.Point(1, 107)
        Me.OutsidePanel_2.Name = "OutsidePanel_2"
        Me.OutsidePanel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_2.Size = New System.Drawing.Size(118, 45)
        Me.OutsidePanel_2.TabIndex = 166
        Me.OutsidePanel_2.Tag = "2"
        Me.OutsidePanel_2.Visible = False
        '
        'OutsidePanel_3
        '
        Me.OutsidePanel_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutsidePanel_3.BackgroundImage = CType(resources.GetObject("OutsidePanel_3.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_3.Location = New System.Drawing.Point(1, 62)
        Me.OutsidePanel_3.Name = "OutsidePanel_3"
        Me.OutsidePanel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_3.Size = New System.Drawing.Size(118, 45)
        Me.OutsidePanel_3.TabIndex = 167
        Me.OutsidePanel_3.Tag = "3"
        Me.OutsidePanel_3.Visible = False
        '
        'OutsidePanel_4
        '
        Me.OutsidePanel_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutsidePanel_4.BackgroundImage = CType(resources.GetObject("OutsidePanel_4.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_4.Location = New System.Drawing.Point(1, 17)
        Me.OutsidePanel_4.Name = "OutsidePanel_4"
        Me.OutsidePanel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_4.Size = New System.Drawing.Size(118, 45)
        Me.OutsidePanel_4.TabIndex = 165
        Me.OutsidePanel_4.Tag = "4"
        Me.OutsidePanel_4.Visible = False
        '
        'InsidePanel_raceway
        '
        Me.InsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_raceway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_raceway.Controls.Add(Me.lblPowerIn)
        Me.InsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_raceway.Location = New System.Drawing.Point(125, 305)
        Me.InsidePanel_raceway.Name = "InsidePanel_raceway"
        Me.InsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_raceway.Size = New System.Drawing.Size(118, 18)
        Me.InsidePanel_raceway.TabIndex = 148
        '
        'lblPowerIn
        '
        Me.lblPowerIn.BackColor = System.Drawing.Color.Black
        Me.lblPowerIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPowerIn.Location = New System.Drawing.Point(50, 4)
        Me.lblPowerIn.Name = "lblPowerIn"
        Me.lblPowerIn.Size = New System.Drawing.Size(18, 6)
        Me.lblPowerIn.TabIndex = 151
        '
        'InsidePanel_4
        '
        Me.InsidePanel_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsidePanel_4.BackgroundImage = CType(resources.GetObject("InsidePanel_4.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_4.Location = New System.Drawing.Point(125, 152)
        Me.InsidePanel_4.Name = "InsidePanel_4"
        Me.InsidePanel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_4.Size = New System.Drawing.Size(118, 45)
        Me.InsidePanel_4.TabIndex = 164
        Me.InsidePanel_4.Tag = "4"
        Me.InsidePanel_4.Visible = False
        '
        'OutsidePanel_raceway
        '
        Me.OutsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OutsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_raceway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_raceway.Controls.Add(Me.lblPowerOut)
        Me.OutsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_raceway.Location = New System.Drawing.Point(1, 305)
        Me.OutsidePanel_raceway.Name = "OutsidePanel_raceway"
        Me.OutsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_raceway.Size = New System.Drawing.Size(118, 18)
        Me.OutsidePanel_raceway.TabIndex = 149
        '
        'lblPowerOut
        '
        Me.lblPowerOut.BackColor = System.Drawing.Color.Black
        Me.lblPowerOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPowerOut.Location = New System.Drawing.Point(50, 4)
        Me.lblPowerOut.Name = "lblPowerOut"
        Me.lblPowerOut.Size = New System.Drawing.Size(18, 6)
        Me.lblPowerOut.TabIndex = 150
        '
        'InsidePanel_3
        '
        Me.InsidePanel_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsidePanel_3.BackgroundImage = CType(resources.GetObject("InsidePanel_3.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_3.Controls.Add(Me.Label12)
        Me.InsidePanel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_3.Location = New System.Drawing.Point(125, 62)
        Me.InsidePanel_3.Name = "InsidePanel_3"
        Me.InsidePanel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_3.Size = New System.Drawing.Size(118, 45)
        Me.InsidePanel_3.TabIndex = 163
        Me.InsidePanel_3.Tag = "3"
        Me.InsidePanel_3.Visible = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(4, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(4, 1)
        Me.Label12.TabIndex = 8
        '
        'OutsidePanel_0
        '
        Me.OutsidePanel_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutsidePanel_0.BackgroundImage = CType(resources.GetObject("OutsidePanel_0.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark3)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark2)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark1)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark0)
        Me.OutsidePanel_0.Controls.Add(Me.OutsideR)
        Me.OutsidePanel_0.ForeColor = System.Drawing.Color.Silver
        Me.OutsidePanel_0.Location = New System.Drawing.Point(1, 217)
        Me.OutsidePanel_0.Name = "OutsidePanel_0"
        Me.OutsidePanel_0.Size = New System.Drawing.Size(118, 90)
        Me.OutsidePanel_0.TabIndex = 5
        Me.OutsidePanel_0.Tag = "0"
        '
        'lblOutMark3
        '
        Me.lblOutMark3.BackColor = System.Drawing.Color.Black
        Me.lblOutMark3.Location = New System.Drawing.Point(0, 180)
        Me.lblOutMark3.Name = "lblOutMark3"
        Me.lblOutMark3.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark3.TabIndex = 175
        '
        'lblOutMark2
        '
        Me.lblOutMark2.BackColor = System.Drawing.Color.Black
        Me.lblOutMark2.Location = New System.Drawing.Point(0, 135)
        Me.lblOutMark2.Name = "lblOutMark2"
        Me.lblOutMark2.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark2.TabIndex = 174
        '
        'lblOutMark1
        '
        Me.lblOutMark1.BackColor = System.Drawing.Color.Black
        Me.lblOutMark1.Location = New System.Drawing.Point(0, 90)
        Me.lblOutMark1.Name = "lblOutMark1"
        Me.lblOutMark1.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark1.TabIndex = 170
        '
        'lblOutMark0
        '
        Me.lblOutMark0.BackColor = System.Drawing.Color.Black
        Me.lblOutMark0.Location = New System.Drawing.Point(0, 45)
        Me.lblOutMark0.Name = "lblOutMark0"
        Me.lblOutMark0.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark0.TabIndex = 172
        '
        'OutsideR
        '
        Me.OutsideR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OutsideR.BackColor = System.Drawing.Color.Gainsboro
        Me.OutsideR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsideR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsideR.Controls.Add(Me.Label99)
        Me.OutsideR.Controls.Add(Me.Label27)
        Me.OutsideR.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsideR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsideR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsideR.Location = New System.Drawing.Point(4, 25)
        Me.OutsideR.Name = "OutsideR"
        Me.OutsideR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsideR.Size = New System.Drawing.Size(109, 18)
        Me.OutsideR.TabIndex = 179
        Me.OutsideR.Visible = False
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Gray
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label99.Location = New System.Drawing.Point(90, 10)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(6, 4)
        Me.Label99.TabIndex = 152
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Gray
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Location = New System.Drawing.Point(10, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(6, 4)
        Me.Label27.TabIndex = 151
        '
        'InsidePanel_0
        '
        Me.InsidePanel_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsidePanel_0.BackgroundImage = CType(resources.GetObject("InsidePanel_0.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_0.Controls.Add(Me.lblInMark3)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark2)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark0)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark1)
        Me.InsidePanel_0.Controls.Add(Me.InsideR)
        Me.InsidePanel_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InsidePanel_0.Location = New System.Drawing.Point(125, 217)
        Me.InsidePanel_0.Name = "InsidePanel_0"
        Me.InsidePanel_0.Size = New System.Drawing.Size(118, 90)
        Me.InsidePanel_0.TabIndex = 6
        Me.InsidePanel_0.Tag = "0"
        '
        'lblInMark3
        '
        Me.lblInMark3.BackColor = System.Drawing.Color.Black
        Me.lblInMark3.Location = New System.Drawing.Point(2, 180)
        Me.lblInMark3.Name = "lblInMark3"
        Me.lblInMark3.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark3.TabIndex = 175
        '
        'lblInMark2
        '
        Me.lblInMark2.BackColor = System.Drawing.Color.Black
        Me.lblInMark2.Location = New System.Drawing.Point(2, 135)
        Me.lblInMark2.Name = "lblInMark2"
        Me.lblInMark2.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark2.TabIndex = 174
        '
        'lblInMark0
        '
        Me.lblInMark0.BackColor = System.Drawing.Color.Black
        Me.lblInMark0.Location = New System.Drawing.Point(0, 45)
        Me.lblInMark0.Name = "lblInMark0"
        Me.lblInMark0.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark0.TabIndex = 173
        '
        'lblInMark1
        '
        Me.lblInMark1.BackColor = System.Drawing.Color.Black
        Me.lblInMark1.Location = New System.Drawing.Point(0, 90)
        Me.lblInMark1.Name = "lblInMark1"
        Me.lblInMark1.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark1.TabIndex = 171
        '
        'InsideR
        '
        Me.InsideR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InsideR.BackColor = System.Drawing.Color.Gainsboro
        Me.InsideR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsideR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsideR.Controls.Add(Me.Label98)
        Me.InsideR.Controls.Add(Me.Label94)
        Me.InsideR.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsideR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsideR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsideR.Location = New System.Drawing.Point(4, 25)
        Me.InsideR.Name = "InsideR"
        Me.InsideR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsideR.Size = New System.Drawing.Size(109, 18)
        Me.InsideR.TabIndex = 178
        Me.InsideR.Visible = False
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Silver
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label98.Location = New System.Drawing.Point(90, 10)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(6, 4)
        Me.Label98.TabIndex = 152
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Gray
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label94.Location = New System.Drawing.Point(10, 10)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(6, 4)
        Me.Label94.TabIndex = 151
        '
        'lblPanelType
        '
        Me.lblPanelType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPanelType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelType.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblPanelType.Location = New System.Drawing.Point(0, 44)
        Me.lblPanelType.Name = "lblPanelType"
        Me.lblPanelType.Size = New System.Drawing.Size(362, 14)
        Me.lblPanelType.TabIndex = 176
        Me.lblPanelType.Text = "Super Panel"
        Me.lblPanelType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picHeightBox
        '
        Me.picHeightBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.picHeightBox.Controls.Add(Me.lblTotalHeight)
        Me.picHeightBox.Controls.Add(Me.lblNumberOfAddOn)
        Me.picHeightBox.Controls.Add(Me.lblAddOnHeight)
        Me.picHeightBox.Controls.Add(Me.LabelStackHeight)
        Me.picHeightBox.Controls.Add(Me.lblBaseHeight)
        Me.picHeightBox.Controls.Add(Me.LabelBaseHeight)
        Me.picHeightBox.Controls.Add(Me.LabelTotalHeight)
        Me.picHeightBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.picHeightBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picHeightBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picHeightBox.Location = New System.Drawing.Point(1, 0)
        Me.picHeightBox.Name = "picHeightBox"
        Me.picHeightBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picHeightBox.Size = New System.Drawing.Size(361, 32)
        Me.picHeightBox.TabIndex = 158
        '
        'lblTotalHeight
        '
        Me.lblTotalHeight.AutoSize = True
        Me.lblTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTotalHeight.Location = New System.Drawing.Point(66, 10)
        Me.lblTotalHeight.Name = "lblTotalHeight"
        Me.lblTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblTotalHeight.TabIndex = 27
        Me.lblTotalHeight.Text = "00"
        '
        'lblNumberOfAddOn
        '
        Me.lblNumberOfAddOn.AutoSize = True
        Me.lblNumberOfAddOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfAddOn.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblNumberOfAddOn.Location = New System.Drawing.Point(330, 10)
        Me.lblNumberOfAddOn.Name = "lblNumberOfAddOn"
        Me.lblNumberOfAddOn.Size = New System.Drawing.Size(21, 14)
        Me.lblNumberOfAddOn.TabIndex = 30
        Me.lblNumberOfAddOn.Text = "(0)"
        '
        'lblAddOnHeight
        '
        Me.lblAddOnHeight.AutoSize = True
        Me.lblAddOnHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblAddOnHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAddOnHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddOnHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnHeight.Location = New System.Drawing.Point(308, 10)
        Me.lblAddOnHeight.Name = "lblAddOnHeight"
        Me.lblAddOnHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddOnHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblAddOnHeight.TabIndex = 26
        Me.lblAddOnHeight.Text = "00"
        '
        'LabelStackHeight
        '
        Me.LabelStackHeight.AutoSize = True
        Me.LabelStackHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelStackHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelStackHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStackHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelStackHeight.Location = New System.Drawing.Point(229, 10)
        Me.LabelStackHeight.Name = "LabelStackHeight"
        Me.LabelStackHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelStackHeight.Size = New System.Drawing.Size(81, 14)
        Me.LabelStackHeight.TabIndex = 28
        Me.LabelStackHeight.Text = "Add-On Height:"
        '
        'lblBaseHeight
        '
        Me.lblBaseHeight.AutoSize = True
        Me.lblBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblBaseHeight.Location = New System.Drawing.Point(180, 10)
        Me.lblBaseHeight.Name = "lblBaseHeight"
        Me.lblBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBaseHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblBaseHeight.TabIndex = 24
        Me.lblBaseHeight.Text = "00"
        '
        'LabelBaseHeight
        '
        Me.LabelBaseHeight.AutoSize = True
        Me.LabelBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBaseHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelBaseHeight.Location = New System.Drawing.Point(115, 10)
        Me.LabelBaseHeight.Name = "LabelBaseHeight"
        Me.LabelBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBaseHeight.Size = New System.Drawing.Size(68, 14)
        Me.LabelBaseHeight.TabIndex = 25
        Me.LabelBaseHeight.Text = "Base Height:"
        '
        'LabelTotalHeight
        '
        Me.LabelTotalHeight.AutoSize = True
        Me.LabelTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelTotalHeight.Location = New System.Drawing.Point(3, 10)
        Me.LabelTotalHeight.Name = "LabelTotalHeight"
        Me.LabelTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTotalHeight.Size = New System.Drawing.Size(66, 14)
        Me.LabelTotalHeight.TabIndex = 29
        Me.LabelTotalHeight.Text = "Total Height:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label1.Location = New System.Drawing.Point(2, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(375, 433)
        Me.Label1.TabIndex = 0
        '
        'Tab_Page11
        '
        Me.Tab_Page11.Controls.Add(Me.tabSingleGlazed)
        Me.Tab_Page11.Controls.Add(Me.tabDoubleGlazed)
        Me.Tab_Page11.Controls.Add(Me.TabPage22)
        Me.Tab_Page11.Location = New System.Drawing.Point(381, 64)
        Me.Tab_Page11.Name = "Tab_Page11"
        Me.Tab_Page11.Padding = New System.Drawing.Point(20, 3)
        Me.Tab_Page11.SelectedIndex = 0
        Me.Tab_Page11.Size = New System.Drawing.Size(292, 375)
        Me.Tab_Page11.TabIndex = 53
        Me.Tab_Page11.TabStop = False
        Me.Tab_Page11.Tag = "11"
        '
        'tabSingleGlazed
        '
        Me.tabSingleGlazed.AutoScroll = True
        Me.tabSingleGlazed.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.tabSingleGlazed.BackColor = System.Drawing.Color.White
        Me.tabSingleGlazed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabSingleGlazed.Controls.Add(Me.Label61)
        Me.tabSingleGlazed.Controls.Add(Me.Label60)
        Me.tabSingleGlazed.Controls.Add(Me.Label59)
        Me.tabSingleGlazed.Controls.Add(Me.Label26)
        Me.tabSingleGlazed.Controls.Add(Me.Label147)
        Me.tabSingleGlazed.Controls.Add(Me.picInfo1)
        Me.tabSingleGlazed.Controls.Add(Me.Label86)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed8)
        Me.tabSingleGlazed.Controls.Add(Me.Label45)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed6)
        Me.tabSingleGlazed.Controls.Add(Me.Label44)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed4)
        Me.tabSingleGlazed.Controls.Add(Me.Label38)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed2)
        Me.tabSingleGlazed.Controls.Add(Me.Label53)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed5)
        Me.tabSingleGlazed.Controls.Add(Me.Label54)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed7)
        Me.tabSingleGlazed.Controls.Add(Me.Label55)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed3)
        Me.tabSingleGlazed.Controls.Add(Me.Label56)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed1)
        Me.tabSingleGlazed.Controls.Add(Me.Label62)
        Me.tabSingleGlazed.Controls.Add(Me.Label87)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed10)
        Me.tabSingleGlazed.Controls.Add(Me.Label88)
        Me.tabSingleGlazed.Controls.Add(Me.Ex_Glazed9)
        Me.tabSingleGlazed.Location = New System.Drawing.Point(4, 22)
        Me.tabSingleGlazed.Name = "tabSingleGlazed"
        Me.tabSingleGlazed.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSingleGlazed.Size = New System.Drawing.Size(284, 349)
        Me.tabSingleGlazed.TabIndex = 0
        Me.tabSingleGlazed.Text = "Single Glazed"
        Me.tabSingleGlazed.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(429, 38)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(90, 26)
        Me.Label61.TabIndex = 61
        Me.Label61.Text = "Square Collective     (TAGS2)"
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(306, 38)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(69, 26)
        Me.Label60.TabIndex = 60
        Me.Label60.Text = "Square Solo     (TAGS1)"
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(177, 38)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(59, 26)
        Me.Label59.TabIndex = 59
        Me.Label59.Text = "Louvered    (TAGS4)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(32, 38)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(81, 13)
        Me.Label26.TabIndex = 58
        Me.Label26.Text = "Standard (TGS)"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label147.Location = New System.Drawing.Point(120, 9)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(72, 13)
        Me.Label147.TabIndex = 57
        Me.Label147.Text = "Single Glazed"
        '
        'picInfo1
        '
        Me.picInfo1.Image = CType(resources.GetObject("picInfo1.Image"), System.Drawing.Image)
        Me.picInfo1.Location = New System.Drawing.Point(0, 0)
        Me.picInfo1.Name = "picInfo1"
        Me.picInfo1.Size = New System.Drawing.Size(20, 20)
        Me.picInfo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picInfo1.TabIndex = 56
        Me.picInfo1.TabStop = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(457, 233)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(38, 13)
        Me.Label86.TabIndex = 46
        Me.Label86.Text = "30""  H"
        '
        'Ex_Glazed8
        '
        Me.Ex_Glazed8.Image = CType(resources.GetObject("Ex_Glazed8.Image"), System.Drawing.Image)
        Me.Ex_Glazed8.Location = New System.Drawing.Point(417, 140)
        Me.Ex_Glazed8.Name = "Ex_Glazed8"
        Me.Ex_Glazed8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Glazed8.TabIndex = 45
        Me.Ex_Glazed8.TabStop = False
        Me.Ex_Glazed8.Tag = "2"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Location = New System.Drawing.Point(323, 233)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(38, 13)
        Me.Label45.TabIndex = 44
        Me.Label45.Text = "30""  H"
        '
        'Ex_Glazed6
        '
        Me.Ex_Glazed6.Image = CType(resources.GetObject("Ex_Glazed6.Image"), System.Drawing.Image)
        Me.Ex_Glazed6.Location = New System.Drawing.Point(283, 140)
        Me.Ex_Glazed6.Name = "Ex_Glazed6"
        Me.Ex_Glazed6.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Glazed6.TabIndex = 43
        Me.Ex_Glazed6.TabStop = False
        Me.Ex_Glazed6.Tag = "2"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Location = New System.Drawing.Point(189, 233)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(38, 13)
        Me.Label44.TabIndex = 42
        Me.Label44.Text = "30""  H"
        '
        'Ex_Glazed4
        '
        Me.Ex_Glazed4.Image = CType(resources.GetObject("Ex_Glazed4.Image"), System.Drawing.Image)
        Me.Ex_Glazed4.Location = New System.Drawing.Point(149, 140)
        Me.Ex_Glazed4.Name = "Ex_Glazed4"
    End Sub
End Class
