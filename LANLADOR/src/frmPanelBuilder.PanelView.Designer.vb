Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        'Note: the following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.
        'Do not modify it using the code editor.
        Me.outsidePic_1.TabStop = False
        Me.outsidePic_1.Tag = "1"
        Me.OutsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OutsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_raceway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_raceway.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_raceway.Controls.Add(Me.lblPowerOut)
        Me.OutsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_raceway.Location = New System.Drawing.Point(0, 294)
        Me.OutsidePanel_raceway.Name = "OutsidePanel_raceway"
        Me.OutsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_raceway.Size = New System.Drawing.Size(119, 12)
        Me.OutsidePanel_raceway.TabIndex = 149
        Me.lblPowerOut.BackColor = System.Drawing.Color.Black
        Me.lblPowerOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPowerOut.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPowerOut.Location = New System.Drawing.Point(50, 4)
        Me.lblPowerOut.Name = "lblPowerOut"
        Me.lblPowerOut.Size = New System.Drawing.Size(18, 6)
        Me.lblPowerOut.TabIndex = 150
        Me.pnlLablel0.Controls.Add(Me.lblPanelOut0)
        Me.pnlLablel0.Controls.Add(Me.outsidePic_0)
        Me.pnlLablel0.Location = New System.Drawing.Point(244, 276)
        Me.pnlLablel0.Name = "pnlLablel0"
        Me.pnlLablel0.Size = New System.Drawing.Size(80, 16)
        Me.pnlLablel0.TabIndex = 188
        Me.pnlLablel0.Tag = "0"
        Me.pnlLablel0.Visible = False
        Me.lblPanelOut0.AutoSize = True
        Me.lblPanelOut0.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut0.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut0.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut0.Location = New System.Drawing.Point(1, 1)
        Me.lblPanelOut0.Name = "lblPanelOut0"
        Me.lblPanelOut0.Size = New System.Drawing.Size(68, 14)
        Me.lblPanelOut0.TabIndex = 176
        Me.lblPanelOut0.Tag = "0"
        Me.lblPanelOut0.Text = "Power Panel"
        Me.lblPanelOut0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.outsidePic_0.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.outsidePic_0.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_0.Location = New System.Drawing.Point(66, 2)
        Me.outsidePic_0.Name = "outsidePic_0"
        Me.outsidePic_0.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_0.TabIndex = 180
        Me.outsidePic_0.TabStop = False
        Me.outsidePic_0.Tag = "0"
        Me.OutsidePanel_1.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_1.BackgroundImage = CType(resources.GetObject("OutsidePanel_1.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_1.Location = New System.Drawing.Point(0, 149)
        Me.OutsidePanel_1.Name = "OutsidePanel_1"
        Me.OutsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_1.Size = New System.Drawing.Size(119, 45)
        Me.OutsidePanel_1.TabIndex = 168
        Me.OutsidePanel_1.Tag = "1"
        Me.OutsidePanel_1.Visible = False
        Me.OutsidePanel_2.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_2.BackgroundImage = CType(resources.GetObject("OutsidePanel_2.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_2.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_2.Location = New System.Drawing.Point(0, 104)
        Me.OutsidePanel_2.Name = "OutsidePanel_2"
        Me.OutsidePanel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_2.Size = New System.Drawing.Size(119, 45)
        Me.OutsidePanel_2.TabIndex = 166
        Me.OutsidePanel_2.Tag = "2"
        Me.OutsidePanel_2.Visible = False
        Me.OutsidePanel_3.AutoSize = True
        Me.OutsidePanel_3.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_3.BackgroundImage = CType(resources.GetObject("OutsidePanel_3.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_3.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_3.Location = New System.Drawing.Point(0, 59)
        Me.OutsidePanel_3.Name = "OutsidePanel_3"
        Me.OutsidePanel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_3.Size = New System.Drawing.Size(119, 49)
        Me.OutsidePanel_3.TabIndex = 167
        Me.OutsidePanel_3.Tag = "3"
        Me.OutsidePanel_3.Visible = False
        Me.OutsidePanel_4.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_4.BackgroundImage = CType(resources.GetObject("OutsidePanel_4.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_4.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_4.Location = New System.Drawing.Point(0, 14)
        Me.OutsidePanel_4.Name = "OutsidePanel_4"
        Me.OutsidePanel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_4.Size = New System.Drawing.Size(119, 45)
        Me.OutsidePanel_4.TabIndex = 165
        Me.OutsidePanel_4.Tag = "4"
        Me.OutsidePanel_4.Visible = False
        Me.InsidePanel_4.BackColor = System.Drawing.Color.White
        Me.InsidePanel_4.BackgroundImage = CType(resources.GetObject("InsidePanel_4.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_4.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_4.Location = New System.Drawing.Point(125, 59)
        Me.InsidePanel_4.Name = "InsidePanel_4"
        Me.InsidePanel_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_4.Size = New System.Drawing.Size(119, 45)
        Me.InsidePanel_4.TabIndex = 164
        Me.InsidePanel_4.Tag = "4"
        Me.InsidePanel_4.Visible = False
        Me.InsidePanel_2.BackColor = System.Drawing.Color.White
        Me.InsidePanel_2.BackgroundImage = CType(resources.GetObject("InsidePanel_2.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_2.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_2.Location = New System.Drawing.Point(125, 14)
        Me.InsidePanel_2.Name = "InsidePanel_2"
        Me.InsidePanel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_2.Size = New System.Drawing.Size(119, 45)
        Me.InsidePanel_2.TabIndex = 155
        Me.InsidePanel_2.Tag = "2"
        Me.InsidePanel_2.Visible = False
        Me.InsidePanel_1.BackColor = System.Drawing.Color.White
        Me.InsidePanel_1.BackgroundImage = CType(resources.GetObject("InsidePanel_1.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_1.Location = New System.Drawing.Point(125, 149)
        Me.InsidePanel_1.Name = "InsidePanel_1"
        Me.InsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_1.Size = New System.Drawing.Size(119, 45)
        Me.InsidePanel_1.TabIndex = 156
        Me.InsidePanel_1.Tag = "1"
        Me.InsidePanel_1.Visible = False
        Me.InsidePanel_3.BackColor = System.Drawing.Color.White
        Me.InsidePanel_3.BackgroundImage = CType(resources.GetObject("InsidePanel_3.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_3.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_3.Location = New System.Drawing.Point(125, 104)
        Me.InsidePanel_3.Name = "InsidePanel_3"
        Me.InsidePanel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_3.Size = New System.Drawing.Size(119, 45)
        Me.InsidePanel_3.TabIndex = 163
        Me.InsidePanel_3.Tag = "3"
        Me.InsidePanel_3.Visible = False
        Me.InsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_raceway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_raceway.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_raceway.Controls.Add(Me.lblPowerIn)
        Me.InsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_raceway.Location = New System.Drawing.Point(125, 294)
        Me.InsidePanel_raceway.Name = "InsidePanel_raceway"
        Me.InsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_raceway.Size = New System.Drawing.Size(119, 12)
        Me.InsidePanel_raceway.TabIndex = 148
        Me.lblPowerIn.BackColor = System.Drawing.Color.Black
        Me.lblPowerIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPowerIn.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPowerIn.Location = New System.Drawing.Point(50, 4)
        Me.lblPowerIn.Name = "lblPowerIn"
        Me.lblPowerIn.Size = New System.Drawing.Size(18, 6)
        Me.lblPowerIn.TabIndex = 151
        Me.InsidePanel_0.BackColor = System.Drawing.Color.White
        Me.InsidePanel_0.BackgroundImage = CType(resources.GetObject("InsidePanel_0.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_0.Controls.Add(Me.lblInMark3)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark2)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark0)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark1)
        Me.InsidePanel_0.Controls.Add(Me.InsideR)
        Me.InsidePanel_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InsidePanel_0.Location = New System.Drawing.Point(125, 63)
        Me.InsidePanel_0.Name = "InsidePanel_0"
        Me.InsidePanel_0.Size = New System.Drawing.Size(119, 231)
        Me.InsidePanel_0.TabIndex = 6
        Me.InsidePanel_0.Tag = "0"
        Me.lblInMark3.BackColor = System.Drawing.Color.Black
        Me.lblInMark3.Location = New System.Drawing.Point(2, 153)
        Me.lblInMark3.Name = "lblInMark3"
        Me.lblInMark3.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark3.TabIndex = 175
        Me.lblInMark2.BackColor = System.Drawing.Color.Black
        Me.lblInMark2.Location = New System.Drawing.Point(2, 135)
        Me.lblInMark2.Name = "lblInMark2"
        Me.lblInMark2.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark2.TabIndex = 174
        Me.lblInMark0.BackColor = System.Drawing.Color.Black
        Me.lblInMark0.Location = New System.Drawing.Point(0, 45)
        Me.lblInMark0.Name = "lblInMark0"
        Me.lblInMark0.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark0.TabIndex = 173
        Me.lblInMark1.BackColor = System.Drawing.Color.Black
        Me.lblInMark1.Location = New System.Drawing.Point(0, 90)
        Me.lblInMark1.Name = "lblInMark1"
        Me.lblInMark1.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark1.TabIndex = 171
        Me.InsideR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InsideR.BackColor = System.Drawing.Color.Gainsboro
        Me.InsideR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsideR.Controls.Add(Me.Label98)
        Me.InsideR.Controls.Add(Me.Label94)
        Me.InsideR.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsideR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsideR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsideR.Location = New System.Drawing.Point(4, 152)
        Me.InsideR.Name = "InsideR"
        Me.InsideR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsideR.Size = New System.Drawing.Size(109, 12)
        Me.InsideR.TabIndex = 178
        Me.InsideR.Tag = "0"
        Me.Label98.BackColor = System.Drawing.Color.Silver
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label98.Location = New System.Drawing.Point(80, 4)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(6, 4)
        Me.Label98.TabIndex = 152
        Me.Label94.BackColor = System.Drawing.Color.Gray
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label94.Location = New System.Drawing.Point(20, 4)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(6, 4)
        Me.Label94.TabIndex = 151
        Me.OutsidePanel_0.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_0.BackgroundImage = CType(resources.GetObject("OutsidePanel_0.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark3)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark2)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark1)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark0)
        Me.OutsidePanel_0.Controls.Add(Me.OutsideR)
        Me.OutsidePanel_0.Location = New System.Drawing.Point(0, 63)
        Me.OutsidePanel_0.Name = "OutsidePanel_0"
        Me.OutsidePanel_0.Size = New System.Drawing.Size(119, 231)
        Me.OutsidePanel_0.TabIndex = 5
        Me.OutsidePanel_0.Tag = "0"
        Me.lblOutMark3.BackColor = System.Drawing.Color.Black
        Me.lblOutMark3.Location = New System.Drawing.Point(0, 153)
        Me.lblOutMark3.Name = "lblOutMark3"
        Me.lblOutMark3.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark3.TabIndex = 175
        Me.lblOutMark2.BackColor = System.Drawing.Color.Black
        Me.lblOutMark2.Location = New System.Drawing.Point(0, 135)
        Me.lblOutMark2.Name = "lblOutMark2"
        Me.lblOutMark2.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark2.TabIndex = 174
        Me.lblOutMark1.BackColor = System.Drawing.Color.Black
        Me.lblOutMark1.Location = New System.Drawing.Point(0, 90)
        Me.lblOutMark1.Name = "lblOutMark1"
        Me.lblOutMark1.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark1.TabIndex = 170
        Me.lblOutMark0.BackColor = System.Drawing.Color.Black
        Me.lblOutMark0.Location = New System.Drawing.Point(0, 45)
        Me.lblOutMark0.Name = "lblOutMark0"
        Me.lblOutMark0.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark0.TabIndex = 172
        Me.OutsideR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OutsideR.BackColor = System.Drawing.Color.Gainsboro
        Me.OutsideR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsideR.Controls.Add(Me.Label99)
        Me.OutsideR.Controls.Add(Me.Label27)
        Me.OutsideR.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsideR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsideR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsideR.Location = New System.Drawing.Point(4, 150)
        Me.OutsideR.Name = "OutsideR"
        Me.OutsideR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsideR.Size = New System.Drawing.Size(109, 12)
        Me.OutsideR.TabIndex = 179
        Me.OutsideR.Tag = "0"
        Me.Label99.BackColor = System.Drawing.Color.Gray
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label99.Location = New System.Drawing.Point(80, 4)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(6, 4)
        Me.Label99.TabIndex = 152
        Me.Label27.BackColor = System.Drawing.Color.Gray
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Location = New System.Drawing.Point(20, 4)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(6, 4)
        Me.Label27.TabIndex = 151
        Me.picHeightBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.picHeightBox.Controls.Add(Me.lblTotalHeight)
        Me.picHeightBox.Controls.Add(Me.lblBaseHeight)
        Me.picHeightBox.Controls.Add(Me.LabelBaseHeight)
        Me.picHeightBox.Controls.Add(Me.lblNumberOfAddOn)
        Me.picHeightBox.Controls.Add(Me.lblAddOnHeight)
        Me.picHeightBox.Controls.Add(Me.LabelTotalHeight)
        Me.picHeightBox.Controls.Add(Me.LabelStackHeight)
        Me.picHeightBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.picHeightBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picHeightBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picHeightBox.Location = New System.Drawing.Point(1, 0)
        Me.picHeightBox.Name = "picHeightBox"
        Me.picHeightBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picHeightBox.Size = New System.Drawing.Size(362, 28)
        Me.picHeightBox.TabIndex = 158
        Me.lblTotalHeight.AutoSize = True
        Me.lblTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTotalHeight.Location = New System.Drawing.Point(100, 8)
        Me.lblTotalHeight.Name = "lblTotalHeight"
        Me.lblTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalHeight.Size = New System.Drawing.Size(25, 14)
        Me.lblTotalHeight.TabIndex = 27
        Me.lblTotalHeight.Text = "000"
        Me.lblBaseHeight.AutoSize = True
        Me.lblBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblBaseHeight.Location = New System.Drawing.Point(190, 8)
        Me.lblBaseHeight.Name = "lblBaseHeight"
        Me.lblBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBaseHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblBaseHeight.TabIndex = 24
        Me.lblBaseHeight.Text = "00"
        Me.LabelBaseHeight.AutoSize = True
        Me.LabelBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBaseHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelBaseHeight.Location = New System.Drawing.Point(128, 8)
        Me.LabelBaseHeight.Name = "LabelBaseHeight"
        Me.LabelBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBaseHeight.Size = New System.Drawing.Size(68, 14)
        Me.LabelBaseHeight.TabIndex = 25
        Me.LabelBaseHeight.Text = "Base Height:"
        Me.lblNumberOfAddOn.AutoSize = True
        Me.lblNumberOfAddOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfAddOn.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblNumberOfAddOn.Location = New System.Drawing.Point(305, 8)
        Me.lblNumberOfAddOn.Name = "lblNumberOfAddOn"
        Me.lblNumberOfAddOn.Size = New System.Drawing.Size(21, 14)
        Me.lblNumberOfAddOn.TabIndex = 30
        Me.lblNumberOfAddOn.Text = "(0)"
        Me.lblAddOnHeight.AutoSize = True
        Me.lblAddOnHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblAddOnHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAddOnHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddOnHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnHeight.Location = New System.Drawing.Point(288, 8)
        Me.lblAddOnHeight.Name = "lblAddOnHeight"
        Me.lblAddOnHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddOnHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblAddOnHeight.TabIndex = 26
        Me.lblAddOnHeight.Text = "00"
        Me.LabelTotalHeight.AutoSize = True
        Me.LabelTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelTotalHeight.Location = New System.Drawing.Point(37, 8)
        Me.LabelTotalHeight.Name = "LabelTotalHeight"
        Me.LabelTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTotalHeight.Size = New System.Drawing.Size(66, 14)
        Me.LabelTotalHeight.TabIndex = 29
        Me.LabelTotalHeight.Text = "Total Height:"
        Me.LabelStackHeight.AutoSize = True
        Me.LabelStackHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelStackHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelStackHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStackHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelStackHeight.Location = New System.Drawing.Point(213, 8)
        Me.LabelStackHeight.Name = "LabelStackHeight"
        Me.LabelStackHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelStackHeight.Size = New System.Drawing.Size(81, 14)
        Me.LabelStackHeight.TabIndex = 28
        Me.LabelStackHeight.Text = "Add-On Height:"
        Me.lblPanelType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPanelType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelType.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblPanelType.Location = New System.Drawing.Point(0, 57)
        Me.lblPanelType.Name = "lblPanelType"
        Me.lblPanelType.Size = New System.Drawing.Size(362, 14)
        Me.lblPanelType.TabIndex = 177
        Me.lblPanelType.Text = "Super Panel"
        Me.lblPanelType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPanelType.Visible = False
        Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label1.Location = New System.Drawing.Point(2, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(375, 433)
        Me.Label1.TabIndex = 0
        Me.fraPanelInfo.Controls.Add(Me.lstPanelPartnumber)
        Me.fraPanelInfo.Controls.Add(Me.pnlTileProperty)
        Me.fraPanelInfo.Controls.Add(Me.Label65)
        Me.fraPanelInfo.Controls.Add(Me.txtTag2)
        Me.fraPanelInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPanelInfo.Location = New System.Drawing.Point(718, 206)
        Me.fraPanelInfo.Name = "fraPanelInfo"
        Me.fraPanelInfo.Size = New System.Drawing.Size(135, 230)
        Me.fraPanelInfo.TabIndex = 30
        Me.fraPanelInfo.TabStop = False
        Me.fraPanelInfo.Text = "Panel Information"
        Me.lstPanelPartnumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstPanelPartnumber.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPanelPartnumber.FormattingEnabled = True
        Me.lstPanelPartnumber.ItemHeight = 12
        Me.lstPanelPartnumber.Location = New System.Drawing.Point(2, 190)
        Me.lstPanelPartnumber.Name = "lstPanelPartnumber"
        Me.lstPanelPartnumber.Size = New System.Drawing.Size(130, 38)
        Me.lstPanelPartnumber.TabIndex = 6
        Me.lstPanelPartnumber.TabStop = False
        Me.pnlTileProperty.BackColor = System.Drawing.Color.White
        Me.pnlTileProperty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelPartnum)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelColor)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelLocation)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelWidth)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelHeight)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelLevel)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelSide)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelType)
        Me.pnlTileProperty.Controls.Add(Me.Label71)
        Me.pnlTileProperty.Controls.Add(Me.Label72)
        Me.pnlTileProperty.Controls.Add(Me.Label73)
        Me.pnlTileProperty.Controls.Add(Me.Label74)
        Me.pnlTileProperty.Controls.Add(Me.Label70)
        Me.pnlTileProperty.Controls.Add(Me.Label69)
        Me.pnlTileProperty.Controls.Add(Me.Label68)
        Me.pnlTileProperty.Controls.Add(Me.Label67)
        Me.pnlTileProperty.Controls.Add(Me.Label66)
        Me.pnlTileProperty.ForeColor = System.Drawing.Color.Black
        Me.pnlTileProperty.Location = New System.Drawing.Point(2, 49)
        Me.pnlTileProperty.Name = "pnlTileProperty"
        Me.pnlTileProperty.Size = New System.Drawing.Size(130, 138)
        Me.pnlTileProperty.TabIndex = 5
        Me.lblPropPanelPartnum.AutoSize = True
        Me.lblPropPanelPartnum.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelPartnum.Location = New System.Drawing.Point(44, 121)
        Me.lblPropPanelPartnum.Name = "lblPropPanelPartnum"
        Me.lblPropPanelPartnum.Size = New System.Drawing.Size(40, 12)
        Me.lblPropPanelPartnum.TabIndex = 16
        Me.lblPropPanelPartnum.Text = "#######"
        Me.lblPropPanelColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.lblPropPanelColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPropPanelColor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelColor.Location = New System.Drawing.Point(47, 106)
        Me.lblPropPanelColor.Name = "lblPropPanelColor"
        Me.lblPropPanelColor.Size = New System.Drawing.Size(70, 14)
        Me.lblPropPanelColor.TabIndex = 15
        Me.lblPropPanelColor.Text = "                      "
        Me.lblPropPanelLocation.AutoSize = True
        Me.lblPropPanelLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelLocation.Location = New System.Drawing.Point(47, 91)
        Me.lblPropPanelLocation.Name = "lblPropPanelLocation"
        Me.lblPropPanelLocation.Size = New System.Drawing.Size(52, 12)
        Me.lblPropPanelLocation.TabIndex = 14
        Me.lblPropPanelLocation.Text = "Base frame"
        Me.lblPropPanelWidth.AutoSize = True
        Me.lblPropPanelWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelWidth.ForeColor = System.Drawing.Color.Gray
        Me.lblPropPanelWidth.Location = New System.Drawing.Point(47, 76)
        Me.lblPropPanelWidth.Name = "lblPropPanelWidth"
        Me.lblPropPanelWidth.Size = New System.Drawing.Size(15, 12)
        Me.lblPropPanelWidth.TabIndex = 13
        Me.lblPropPanelWidth.Text = "xx"
        Me.lblPropPanelHeight.AutoSize = True
        Me.lblPropPanelHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelHeight.Location = New System.Drawing.Point(48, 61)
        Me.lblPropPanelHeight.Name = "lblPropPanelHeight"
        Me.lblPropPanelHeight.Size = New System.Drawing.Size(15, 12)
        Me.lblPropPanelHeight.TabIndex = 12
        Me.lblPropPanelHeight.Text = "32"
        Me.lblPropPanelLevel.AutoSize = True
        Me.lblPropPanelLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelLevel.Location = New System.Drawing.Point(48, 46)
        Me.lblPropPanelLevel.Name = "lblPropPanelLevel"
        Me.lblPropPanelLevel.Size = New System.Drawing.Size(10, 12)
        Me.lblPropPanelLevel.TabIndex = 11
        Me.lblPropPanelLevel.Text = "2"
        Me.lblPropPanelSide.AutoSize = True
        Me.lblPropPanelSide.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelSide.Location = New System.Drawing.Point(48, 31)
        Me.lblPropPanelSide.Name = "lblPropPanelSide"
        Me.lblPropPanelSide.Size = New System.Drawing.Size(37, 12)
        Me.lblPropPanelSide.TabIndex = 10
        Me.lblPropPanelSide.Text = "Outside"
        Me.lblPropPanelType.AutoSize = True
        Me.lblPropPanelType.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelType.Location = New System.Drawing.Point(47, 16)
        Me.lblPropPanelType.Name = "lblPropPanelType"
        Me.lblPropPanelType.Size = New System.Drawing.Size(42, 12)
        Me.lblPropPanelType.TabIndex = 9
        Me.lblPropPanelType.Text = "Tackable"
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(17, 121)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(26, 12)
        Me.Label71.TabIndex = 8
        Me.Label71.Text = "PN#:"
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(14, 106)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(30, 12)
        Me.Label72.TabIndex = 7
        Me.Label72.Text = "Color:"
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(-2, 91)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(43, 12)
        Me.Label73.TabIndex = 6
        Me.Label73.Text = "Location:"
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(12, 76)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(32, 12)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "Width:"
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(15, 61)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(30, 12)
        Me.Label70.TabIndex = 4
        Me.Label70.Text = "Hight:"
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(13, 46)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(31, 12)
        Me.Label69.TabIndex = 3
        Me.Label69.Text = "Level:"
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(18, 31)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(26, 12)
        Me.Label68.TabIndex = 2
        Me.Label68.Text = "Side:"
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(15, 16)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(28, 12)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "Type:"
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(-1, -1)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(131, 15)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "Element Properties"
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(7, 12)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(49, 14)
        Me.Label65.TabIndex = 4
        Me.Label65.Text = "sif Tag 2"
        Me.txtTag2.BackColor = System.Drawing.Color.White
        Me.txtTag2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag2.Location = New System.Drawing.Point(2, 26)
        Me.txtTag2.MaxLength = 20
        Me.txtTag2.Name = "txtTag2"
        Me.txtTag2.Size = New System.Drawing.Size(130, 20)
        Me.txtTag2.TabIndex = 3
        Me.Tab_Page6.Controls.Add(Me.TabPage13)
        Me.Tab_Page6.Location = New System.Drawing.Point(383, 65)
        Me.Tab_Page6.Name = "Tab_Page6"
        Me.Tab_Page6.Padding = New System.Drawing.Point(104, 3)
        Me.Tab_Page6.SelectedIndex = 0
        Me.Tab_Page6.Size = New System.Drawing.Size(292, 372)
        Me.Tab_Page6.TabIndex = 38
        Me.Tab_Page6.TabStop = False
        Me.Tab_Page6.Tag = "6"
        Me.TabPage13.AutoScroll = True
        Me.TabPage13.BackColor = System.Drawing.Color.White
        Me.TabPage13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage13.Controls.Add(Me.pnlAddOn)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(284, 346)
        Me.TabPage13.TabIndex = 0
        Me.TabPage13.Text = "Add - On Panels"
        Me.TabPage13.UseVisualStyleBackColor = True
        Me.pnlAddOn.BackColor = System.Drawing.Color.Transparent
        Me.pnlAddOn.Controls.Add(Me.Label141)
        Me.pnlAddOn.Controls.Add(Me.Label6)
        Me.pnlAddOn.Controls.Add(Me.Label5)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber0)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber3)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_3)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_2)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_1)
        Me.pnlAddOn.Controls.Add(Me.Label139)
        Me.pnlAddOn.Controls.Add(Me.Label140)
        Me.pnlAddOn.Controls.Add(Me.Label137)
        Me.pnlAddOn.Controls.Add(Me.Label138)
        Me.pnlAddOn.Controls.Add(Me.Label136)
        Me.pnlAddOn.Controls.Add(Me.Label134)
        Me.pnlAddOn.Controls.Add(Me.Label133)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber2)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber1)
        Me.pnlAddOn.Controls.Add(Me.Label132)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_4)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber4)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_0)
        Me.pnlAddOn.Location = New System.Drawing.Point(6, 10)
        Me.pnlAddOn.Name = "pnlAddOn"
        Me.pnlAddOn.Size = New System.Drawing.Size(270, 326)
        Me.pnlAddOn.TabIndex = 49
        Me.Label141.Location = New System.Drawing.Point(9, 226)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(88, 26)
        Me.Label141.TabIndex = 31
        Me.Label141.Text = "Add - On Module    ( PE42) - (PXD)"
        Me.Label6.Location = New System.Drawing.Point(9, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 26)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Add - On Module ( Lay - In ) - (PXL)"
        Me.Label5.Location = New System.Drawing.Point(9, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 26)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Add - On Module             (PX)"
        Me.lblAddOnNumber0.AutoSize = True
        Me.lblAddOnNumber0.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber0.Location = New System.Drawing.Point(136, 60)
        Me.lblAddOnNumber0.Name = "lblAddOnNumber0"
        Me.lblAddOnNumber0.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber0.TabIndex = 28
        Me.lblAddOnNumber0.Tag = "0"
        Me.lblAddOnNumber0.Text = "0"
        Me.lblAddOnNumber3.AutoSize = True
        Me.lblAddOnNumber3.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber3.Location = New System.Drawing.Point(136, 210)
        Me.lblAddOnNumber3.Name = "lblAddOnNumber3"
        Me.lblAddOnNumber3.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber3.TabIndex = 27
        Me.lblAddOnNumber3.Tag = "3"
        Me.lblAddOnNumber3.Text = "0"
        Me.Ex_AddFrame_3.Image = CType(resources.GetObject("Ex_AddFrame_3.Image"), System.Drawing.Image)
        Me.Ex_AddFrame_3.Location = New System.Drawing.Point(114, 229)
        Me.Ex_AddFrame_3.Name = "Ex_AddFrame_3"
        Me.Ex_AddFrame_3.Size = New System.Drawing.Size(56, 14)
        Me.Ex_AddFrame_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_3.TabIndex = 25
        Me.Ex_AddFrame_3.TabStop = False
        Me.Ex_AddFrame_3.Tag = "3"
        Me.Ex_AddFrame_2.Image = CType(resources.GetObject("Ex_AddFrame_2.Image"), System.Drawing.Image)
        Me.Ex_AddFrame_2.Location = New System.Drawing.Point(199, 153)
        Me.Ex_AddFrame_2.Name = "Ex_AddFrame_2"
        Me.Ex_AddFrame_2.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_2.TabIndex = 24
        Me.Ex_AddFrame_2.TabStop = False
        Me.Ex_AddFrame_2.Tag = "2"
        Me.Ex_AddFrame_1.Image = CType(resources.GetObject("Ex_AddFrame_1.Image"), System.Drawing.Image)
        Me.Ex_AddFrame_1.Location = New System.Drawing.Point(199, 78)
        Me.Ex_AddFrame_1.Name = "Ex_AddFrame_1"
        Me.Ex_AddFrame_1.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_1.TabIndex = 23
        Me.Ex_AddFrame_1.TabStop = False
        Me.Ex_AddFrame_1.Tag = "1"
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(210, 34)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(35, 13)
        Me.Label139.TabIndex = 20
        Me.Label139.Text = "15"" H"
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(126, 34)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(32, 13)
        Me.Label140.TabIndex = 19
        Me.Label140.Text = "6""  H"
        Me.Label137.BackColor = System.Drawing.Color.Silver
        Me.Label137.Location = New System.Drawing.Point(187, 23)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(1, 280)
        Me.Label137.TabIndex = 18
        Me.Label138.BackColor = System.Drawing.Color.Silver
        Me.Label138.Location = New System.Drawing.Point(100, 23)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(1, 280)
        Me.Label138.TabIndex = 17
        Me.Label136.BackColor = System.Drawing.Color.Silver
        Me.Label136.Location = New System.Drawing.Point(9, 268)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(250, 1)
        Me.Label136.TabIndex = 16
        Me.Label134.BackColor = System.Drawing.Color.Silver
        Me.Label134.Location = New System.Drawing.Point(14, 195)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(250, 1)
        Me.Label134.TabIndex = 14
        Me.Label133.BackColor = System.Drawing.Color.Silver
        Me.Label133.Location = New System.Drawing.Point(14, 122)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(250, 1)
        Me.Label133.TabIndex = 13
        Me.lblAddOnNumber2.AutoSize = True
        Me.lblAddOnNumber2.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber2.Location = New System.Drawing.Point(221, 136)
        Me.lblAddOnNumber2.Name = "lblAddOnNumber2"
        Me.lblAddOnNumber2.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber2.TabIndex = 5
        Me.lblAddOnNumber2.Tag = "2"
        Me.lblAddOnNumber2.Text = "0"
        Me.lblAddOnNumber1.AutoSize = True
        Me.lblAddOnNumber1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber1.Location = New System.Drawing.Point(221, 60)
        Me.lblAddOnNumber1.Name = "lblAddOnNumber1"
        Me.lblAddOnNumber1.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber1.TabIndex = 4
        Me.lblAddOnNumber1.Tag = "1"
        Me.lblAddOnNumber1.Text = "0"
        Me.Label132.BackColor = System.Drawing.Color.Silver
    End Sub
#End Region
End Class
