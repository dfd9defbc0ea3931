Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.btnPreviewPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPreviewPanelType.Image = CType(resources.GetObject("btnPreviewPanelType.Image"), System.Drawing.Image)
        Me.btnPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnPreviewPanelType.Name = "btnPreviewPanelType"
        Me.btnPreviewPanelType.Size = New System.Drawing.Size(23, 22)
        Me.btnPreviewPanelType.Tag = "Preview"
        Me.btnPreviewPanelType.ToolTipText = "Preview Panel Type(s)"
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Tag = "Select"
        Me.ToolStripButton6.ToolTipText = "Select all panel types"
        Me.mnuDeleteType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuDeleteType.Image = CType(resources.GetObject("mnuDeleteType.Image"), System.Drawing.Image)
        Me.mnuDeleteType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteType.Name = "mnuDeleteType"
        Me.mnuDeleteType.Size = New System.Drawing.Size(23, 22)
        Me.mnuDeleteType.Tag = "Delete"
        Me.mnuDeleteType.ToolTipText = "Delete selected panel type(s)"
        Me.mnuRefreshType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuRefreshType.Image = CType(resources.GetObject("mnuRefreshType.Image"), System.Drawing.Image)
        Me.mnuRefreshType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRefreshType.Name = "mnuRefreshType"
        Me.mnuRefreshType.Size = New System.Drawing.Size(23, 22)
        Me.mnuRefreshType.Tag = "Refresh"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label34.Location = New System.Drawing.Point(2, 38)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(142, 16)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "Panel Type Description"
        '
        'TabG_7
        '
        Me.TabG_7.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_7.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_7.BackgroundImage = CType(resources.GetObject("TabG_7.BackgroundImage"), System.Drawing.Image)
        Me.TabG_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_7.FlatAppearance.BorderSize = 2
        Me.TabG_7.Location = New System.Drawing.Point(671, 358)
        Me.TabG_7.Name = "TabG_7"
        Me.TabG_7.Size = New System.Drawing.Size(35, 72)
        Me.TabG_7.TabIndex = 15
        Me.TabG_7.Tag = "7"
        Me.TabG_7.UseVisualStyleBackColor = False
        Me.TabG_7.Visible = False
        '
        'pnlDesign
        '
        Me.pnlDesign.BackColor = System.Drawing.Color.White
        Me.pnlDesign.Controls.Add(Me.pnlType)
        Me.pnlDesign.Controls.Add(Me.lblPanelType)
        Me.pnlDesign.Controls.Add(Me.picHeightBox)
        Me.pnlDesign.Location = New System.Drawing.Point(5, 5)
        Me.pnlDesign.Name = "pnlDesign"
        Me.pnlDesign.Size = New System.Drawing.Size(362, 425)
        Me.pnlDesign.TabIndex = 2
        '
        'pnlType
        '
        Me.pnlType.BackColor = System.Drawing.Color.Transparent
        Me.pnlType.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlType.Controls.Add(Me.InsidePanel_1)
        Me.pnlType.Controls.Add(Me.OutsidePanel_2)
        Me.pnlType.Controls.Add(Me.pnlTopTrim)
        Me.pnlType.Controls.Add(Me.pnlSideLabel)
        Me.pnlType.Controls.Add(Me.pnlLablel0)
        Me.pnlType.Controls.Add(Me.OutsidePanel_3)
        Me.pnlType.Controls.Add(Me.pnlLablel1)
        Me.pnlType.Controls.Add(Me.OutsidePanel_0)
        Me.pnlType.Controls.Add(Me.pnlLablel2)
        Me.pnlType.Controls.Add(Me.pnlLablel3)
        Me.pnlType.Controls.Add(Me.OutsidePanel_1)
        Me.pnlType.Controls.Add(Me.InsidePanel_3)
        Me.pnlType.Controls.Add(Me.OutsidePanel_raceway)
        Me.pnlType.Controls.Add(Me.InsidePanel_2)
        Me.pnlType.Controls.Add(Me.InsidePanel_0)
        Me.pnlType.Controls.Add(Me.InsidePanel_raceway)
        Me.pnlType.Location = New System.Drawing.Point(35, 80)
        Me.pnlType.Name = "pnlType"
        Me.pnlType.Size = New System.Drawing.Size(325, 339)
        Me.pnlType.TabIndex = 69
        Me.pnlType.Visible = False
        '
        'InsidePanel_1
        '
        Me.InsidePanel_1.BackColor = System.Drawing.Color.White
        Me.InsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_1.Location = New System.Drawing.Point(125, 163)
        Me.InsidePanel_1.Name = "InsidePanel_1"
        Me.InsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_1.Size = New System.Drawing.Size(118, 45)
        Me.InsidePanel_1.TabIndex = 156
        Me.InsidePanel_1.Tag = "1"
        Me.InsidePanel_1.Visible = False
        '
        'OutsidePanel_2
        '
        Me.OutsidePanel_2.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_2.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_2.Location = New System.Drawing.Point(1, 96)
        Me.OutsidePanel_2.Name = "OutsidePanel_2"
        Me.OutsidePanel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_2.Size = New System.Drawing.Size(118, 45)
        Me.OutsidePanel_2.TabIndex = 166
        Me.OutsidePanel_2.Tag = "2"
        Me.OutsidePanel_2.Visible = False
        '
        'pnlTopTrim
        '
        Me.pnlTopTrim.BackColor = System.Drawing.Color.White
        Me.pnlTopTrim.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlTopTrim.Controls.Add(Me.lblTopTrimText)
        Me.pnlTopTrim.Controls.Add(Me.lblTopTrim)
        Me.pnlTopTrim.Controls.Add(Me.picTopTrimOption)
        Me.pnlTopTrim.Location = New System.Drawing.Point(0, 0)
        Me.pnlTopTrim.Name = "pnlTopTrim"
        Me.pnlTopTrim.Size = New System.Drawing.Size(240, 16)
        Me.pnlTopTrim.TabIndex = 118
        Me.pnlTopTrim.Visible = False
        '
        'lblTopTrimText
        '
        Me.lblTopTrimText.AutoSize = True
        Me.lblTopTrimText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopTrimText.ForeColor = System.Drawing.Color.Black
        Me.lblTopTrimText.Location = New System.Drawing.Point(25, 1)
        Me.lblTopTrimText.Name = "lblTopTrimText"
        Me.lblTopTrimText.Size = New System.Drawing.Size(48, 14)
        Me.lblTopTrimText.TabIndex = 174
        Me.lblTopTrimText.Text = "Top Trim"
        Me.lblTopTrimText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTopTrim
        '
        Me.lblTopTrim.AutoSize = True
        Me.lblTopTrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTopTrim.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopTrim.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTopTrim.Location = New System.Drawing.Point(130, 1)
        Me.lblTopTrim.Name = "lblTopTrim"
        Me.lblTopTrim.Size = New System.Drawing.Size(14, 14)
        Me.lblTopTrim.TabIndex = 173
        Me.lblTopTrim.Text = "S"
        '
        'picTopTrimOption
        '
        Me.picTopTrimOption.BackColor = System.Drawing.Color.Transparent
        Me.picTopTrimOption.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTopTrimOption.Location = New System.Drawing.Point(216, 2)
        Me.picTopTrimOption.Name = "picTopTrimOption"
        Me.picTopTrimOption.Size = New System.Drawing.Size(11, 11)
        Me.picTopTrimOption.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTopTrimOption.TabIndex = 183
        Me.picTopTrimOption.TabStop = False
        Me.picTopTrimOption.Tag = "0"
        '
        'pnlSideLabel
        '
        Me.pnlSideLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlSideLabel.Controls.Add(Me.Label17)
        Me.pnlSideLabel.Controls.Add(Me.Label57)
        Me.pnlSideLabel.Controls.Add(Me.lblDoorSwing)
        Me.pnlSideLabel.Location = New System.Drawing.Point(1, 323)
        Me.pnlSideLabel.Name = "pnlSideLabel"
        Me.pnlSideLabel.Size = New System.Drawing.Size(240, 16)
        Me.pnlSideLabel.TabIndex = 103
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ContextMenuStrip = Me.mnuPopupPanel
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(30, 1)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 14)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Outside"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ContextMenuStrip = Me.mnuPopupPanel
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(168, 1)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(35, 14)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "Inside"
        '
        'lblDoorSwing
        '
        Me.lblDoorSwing.AutoSize = True
        Me.lblDoorSwing.ContextMenuStrip = Me.mnuPopupPanel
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
        'pnlLablel0
        '
        Me.pnlLablel0.Controls.Add(Me.outsidePic_0)
        Me.pnlLablel0.Controls.Add(Me.lblPanelOut0)
        Me.pnlLablel0.Location = New System.Drawing.Point(245, 257)
        Me.pnlLablel0.Name = "pnlLablel0"
        Me.pnlLablel0.Size = New System.Drawing.Size(80, 16)
        Me.pnlLablel0.TabIndex = 104
        Me.pnlLablel0.Tag = "0"
        Me.pnlLablel0.Visible = False
        '
        'outsidePic_0
        '
        Me.outsidePic_0.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.outsidePic_0.Location = New System.Drawing.Point(66, 2)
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
        Me.lblPanelOut0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPanelOut0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut0.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut0.Location = New System.Drawing.Point(0, 0)
        Me.lblPanelOut0.Name = "lblPanelOut0"
        Me.lblPanelOut0.Size = New System.Drawing.Size(68, 14)
        Me.lblPanelOut0.TabIndex = 176
        Me.lblPanelOut0.Tag = "0"
        Me.lblPanelOut0.Text = "Power Panel"
        Me.lblPanelOut0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OutsidePanel_3
        '
        Me.OutsidePanel_3.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_3.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_3.Location = New System.Drawing.Point(1, 25)
        Me.OutsidePanel_3.Name = "OutsidePanel_3"
        Me.OutsidePanel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_3.Size = New System.Drawing.Size(118, 49)
        Me.OutsidePanel_3.TabIndex = 167
        Me.OutsidePanel_3.Tag = "3"
        Me.OutsidePanel_3.Visible = False
        '
        'pnlLablel1
        '
        Me.pnlLablel1.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlLablel1.Controls.Add(Me.outsidePic_1)
        Me.pnlLablel1.Controls.Add(Me.lblPanelOut1)
        Me.pnlLablel1.Location = New System.Drawing.Point(245, 233)
        Me.pnlLablel1.Name = "pnlLablel1"
        Me.pnlLablel1.Size = New System.Drawing.Size(80, 16)
        Me.pnlLablel1.TabIndex = 103
        Me.pnlLablel1.Tag = "1"
        Me.pnlLablel1.Visible = False
        '
        'outsidePic_1
        '
        Me.outsidePic_1.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_1.Location = New System.Drawing.Point(66, 2)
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
        'OutsidePanel_0
        '
        Me.OutsidePanel_0.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark2)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark3)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark1)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark0)
        Me.OutsidePanel_0.Location = New System.Drawing.Point(1, 217)
        Me.OutsidePanel_0.Name = "OutsidePanel_0"
        Me.OutsidePanel_0.Size = New System.Drawing.Size(118, 90)
        Me.OutsidePanel_0.TabIndex = 5
        Me.OutsidePanel_0.Tag = "0"
        Me.OutsidePanel_0.Visible = False
        '
        'lblOutMark2
        '
        Me.lblOutMark2.BackColor = System.Drawing.Color.Black
        Me.lblOutMark2.Location = New System.Drawing.Point(0, 135)
        Me.lblOutMark2.Name = "lblOutMark2"
        Me.lblOutMark2.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark2.TabIndex = 174
        '
        'lblOutMark3
        '
        Me.lblOutMark3.BackColor = System.Drawing.Color.Black
        Me.lblOutMark3.Location = New System.Drawing.Point(0, 180)
        Me.lblOutMark3.Name = "lblOutMark3"
        Me.lblOutMark3.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark3.TabIndex = 175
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
        'pnlLablel2
        '
        Me.pnlLablel2.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlLablel2.Controls.Add(Me.outsidePic_2)
        Me.pnlLablel2.Controls.Add(Me.lblPanelOut2)
        Me.pnlLablel2.Location = New System.Drawing.Point(245, 208)
        Me.pnlLablel2.Name = "pnlLablel2"
        Me.pnlLablel2.Size = New System.Drawing.Size(80, 16)
        Me.pnlLablel2.TabIndex = 70
        Me.pnlLablel2.Tag = "2"
        Me.pnlLablel2.Visible = False
        '
        'outsidePic_2
        '
        Me.outsidePic_2.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_2.Location = New System.Drawing.Point(66, 2)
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
        Me.lblPanelOut2.BackColor = System.Drawing.Color.White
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
        'pnlLablel3
        '
        Me.pnlLablel3.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlLablel3.Controls.Add(Me.outsidePic_3)
        Me.pnlLablel3.Controls.Add(Me.lblPanelOut3)
        Me.pnlLablel3.Location = New System.Drawing.Point(245, 182)
        Me.pnlLablel3.Name = "pnlLablel3"
        Me.pnlLablel3.Size = New System.Drawing.Size(80, 16)
        Me.pnlLablel3.TabIndex = 69
        Me.pnlLablel3.Tag = "3"
        Me.pnlLablel3.Visible = False
        '
        'outsidePic_3
        '
        Me.outsidePic_3.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_3.Location = New System.Drawing.Point(66, 2)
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
        Me.lblPanelOut3.BackColor = System.Drawing.Color.White
        Me.lblPanelOut3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut3.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut3.Location = New System.Drawing.Point(1, 1)
        Me.lblPanelOut3.Name = "lblPanelOut3"
        Me.lblPanelOut3.Size = New System.Drawing.Size(51, 14)
        Me.lblPanelOut3.TabIndex = 177
        Me.lblPanelOut3.Tag = "3"
        Me.lblPanelOut3.Text = "Add - On"
        Me.lblPanelOut3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OutsidePanel_1
        '
        Me.OutsidePanel_1.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_1.Location = New System.Drawing.Point(1, 163)
        Me.OutsidePanel_1.Name = "OutsidePanel_1"
        Me.OutsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_1.Size = New System.Drawing.Size(118, 45)
        Me.OutsidePanel_1.TabIndex = 168
        Me.OutsidePanel_1.Tag = "1"
        Me.OutsidePanel_1.Visible = False
        '
        'InsidePanel_3
        '
        Me.InsidePanel_3.BackColor = System.Drawing.Color.White
        Me.InsidePanel_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_3.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_3.Location = New System.Drawing.Point(125, 25)
        Me.InsidePanel_3.Name = "InsidePanel_3"
        Me.InsidePanel_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_3.Size = New System.Drawing.Size(118, 45)
        Me.InsidePanel_3.TabIndex = 163
        Me.InsidePanel_3.Tag = "3"
        Me.InsidePanel_3.Visible = False
        '
        'OutsidePanel_raceway
        '
        Me.OutsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OutsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.OutsidePanel_raceway.BackgroundImage = CType(resources.GetObject("OutsidePanel_raceway.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_raceway.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_raceway.Location = New System.Drawing.Point(1, 305)
        Me.OutsidePanel_raceway.Name = "OutsidePanel_raceway"
        Me.OutsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_raceway.Size = New System.Drawing.Size(118, 18)
        Me.OutsidePanel_raceway.TabIndex = 149
        Me.OutsidePanel_raceway.Visible = False
        '
        'InsidePanel_2
        '
        Me.InsidePanel_2.BackColor = System.Drawing.Color.White
        Me.InsidePanel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_2.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_2.Location = New System.Drawing.Point(125, 94)
        Me.InsidePanel_2.Name = "InsidePanel_2"
        Me.InsidePanel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_2.Size = New System.Drawing.Size(118, 45)
        Me.InsidePanel_2.TabIndex = 155
        Me.InsidePanel_2.Tag = "2"
        Me.InsidePanel_2.Visible = False
        '
        'InsidePanel_0
        '
        Me.InsidePanel_0.BackColor = System.Drawing.Color.White
        Me.InsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_0.Controls.Add(Me.lblInMark2)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark3)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark0)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark1)
        Me.InsidePanel_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InsidePanel_0.Location = New System.Drawing.Point(125, 217)
        Me.InsidePanel_0.Name = "InsidePanel_0"
        Me.InsidePanel_0.Size = New System.Drawing.Size(118, 90)
        Me.InsidePanel_0.TabIndex = 6
        Me.InsidePanel_0.Tag = "0"
        Me.InsidePanel_0.Visible = False
        '
        'lblInMark2
        '
        Me.lblInMark2.BackColor = System.Drawing.Color.Black
        Me.lblInMark2.Location = New System.Drawing.Point(2, 135)
        Me.lblInMark2.Name = "lblInMark2"
        Me.lblInMark2.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark2.TabIndex = 174
        '
        'lblInMark3
        '
        Me.lblInMark3.BackColor = System.Drawing.Color.Black
        Me.lblInMark3.Location = New System.Drawing.Point(2, 180)
        Me.lblInMark3.Name = "lblInMark3"
        Me.lblInMark3.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark3.TabIndex = 175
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
        'InsidePanel_raceway
        '
        Me.InsidePanel_raceway.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.InsidePanel_raceway.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InsidePanel_raceway.BackgroundImage = CType(resources.GetObject("InsidePanel_raceway.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_raceway.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_raceway.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_raceway.Location = New System.Drawing.Point(125, 305)
        Me.InsidePanel_raceway.Name = "InsidePanel_raceway"
        Me.InsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_raceway.Size = New System.Drawing.Size(118, 18)
        Me.InsidePanel_raceway.TabIndex = 148
        Me.InsidePanel_raceway.Visible = False
        '
        'lblPanelType
        '
        Me.lblPanelType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelType.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblPanelType.Location = New System.Drawing.Point(3, 42)
        Me.lblPanelType.Name = "lblPanelType"
        Me.lblPanelType.Size = New System.Drawing.Size(366, 20)
        Me.lblPanelType.TabIndex = 172
        Me.lblPanelType.Text = "Standard Panel"
        Me.lblPanelType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPanelType.Visible = False
        '
        'picHeightBox
        '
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
        Me.picHeightBox.Size = New System.Drawing.Size(368, 30)
        Me.picHeightBox.TabIndex = 158
        '
        'lblTotalHeight
        '
        Me.lblTotalHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblTotalHeight.AutoSize = True
        Me.lblTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTotalHeight.Location = New System.Drawing.Point(77, 8)
        Me.lblTotalHeight.Name = "lblTotalHeight"
        Me.lblTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalHeight.Size = New System.Drawing.Size(25, 14)
        Me.lblTotalHeight.TabIndex = 27
        Me.lblTotalHeight.Text = "000"
        '
        'lblBaseHeight
        '
        Me.lblBaseHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblBaseHeight.AutoSize = True
        Me.lblBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblBaseHeight.Location = New System.Drawing.Point(175, 8)
        Me.lblBaseHeight.Name = "lblBaseHeight"
        Me.lblBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBaseHeight.Size = New System.Drawing.Size(25, 14)
        Me.lblBaseHeight.TabIndex = 24
        Me.lblBaseHeight.Text = "000"
        '
        'LabelBaseHeight
        '
        Me.LabelBaseHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelBaseHeight.AutoSize = True
        Me.LabelBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBaseHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelBaseHeight.Location = New System.Drawing.Point(109, 8)
        Me.LabelBaseHeight.Name = "LabelBaseHeight"
        Me.LabelBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBaseHeight.Size = New System.Drawing.Size(68, 14)
        Me.LabelBaseHeight.TabIndex = 25
        Me.LabelBaseHeight.Text = "Base Height:"
        '
        'lblAddOnHeight
        '
        Me.lblAddOnHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblAddOnHeight.AutoSize = True
        Me.lblAddOnHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblAddOnHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAddOnHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddOnHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnHeight.Location = New System.Drawing.Point(287, 8)
        Me.lblAddOnHeight.Name = "lblAddOnHeight"
        Me.lblAddOnHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddOnHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblAddOnHeight.TabIndex = 26
        Me.lblAddOnHeight.Text = "00"
        '
        'LabelTotalHeight
        '
        Me.LabelTotalHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelTotalHeight.AutoSize = True
        Me.LabelTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalHeight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelTotalHeight.Location = New System.Drawing.Point(12, 8)
        Me.LabelTotalHeight.Name = "LabelTotalHeight"
        Me.LabelTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTotalHeight.Size = New System.Drawing.Size(66, 14)
        Me.LabelTotalHeight.TabIndex = 29
        Me.LabelTotalHeight.Text = "Total Height:"
        '
        'LabelStackHeight
        '
        Me.LabelStackHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelStackHeight.AutoSize = True
        Me.LabelStackHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelStackHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelStackHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStackHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelStackHeight.Location = New System.Drawing.Point(208, 8)
        Me.LabelStackHeight.Name = "LabelStackHeight"
        Me.LabelStackHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelStackHeight.Size = New System.Drawing.Size(81, 14)
        Me.LabelStackHeight.TabIndex = 28
        Me.LabelStackHeight.Text = "Add-On Height:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label1.Location = New System.Drawing.Point(1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(372, 435)
        Me.Label1.TabIndex = 0
        '
        'Tab_Page4
        '
        Me.Tab_Page4.Controls.Add(Me.TabPage5)
        Me.Tab_Page4.Controls.Add(Me.TabPage3)
        Me.Tab_Page4.Location = New System.Drawing.Point(376, 62)
        Me.Tab_Page4.Name = "Tab_Page4"
        Me.Tab_Page4.Padding = New System.Drawing.Point(49, 3)
        Me.Tab_Page4.SelectedIndex = 0
        Me.Tab_Page4.ShowToolTips = True
        Me.Tab_Page4.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page4.TabIndex = 84
        Me.Tab_Page4.TabStop = False
        Me.Tab_Page4.Tag = "4"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.Ex_Wood3)
        Me.TabPage5.Controls.Add(Me.Ex_Wood1)
        Me.TabPage5.Controls.Add(Me.Ex_Wood0)
        Me.TabPage5.Controls.Add(Me.Label226)
        Me.TabPage5.Controls.Add(Me.Label184)
        Me.TabPage5.Controls.Add(Me.Label187)
        Me.TabPage5.Controls.Add(Me.Label188)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(285, 349)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "MKEWD"
        Me.TabPage5.ToolTipText = "Wood Elements (MKEWD)"
        '
        'Ex_Wood3
        '
        Me.Ex_Wood3.ACADColor = "999"
        Me.Ex_Wood3.BackColor = System.Drawing.Color.White
        Me.Ex_Wood3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood3.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood3.Caption = ""
        Me.Ex_Wood3.Complete = False
        Me.Ex_Wood3.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Wood3.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Wood3.Imported = False
        Me.Ex_Wood3.Index = 0
        Me.Ex_Wood3.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Wood3.Level = 0
        Me.Ex_Wood3.Location = New System.Drawing.Point(18, 183)
        Me.Ex_Wood3.Name = "Ex_Wood3"
        Me.Ex_Wood3.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Wood3.PartNumber = Nothing
        Me.Ex_Wood3.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Wood3.Picture = Nothing
        Me.Ex_Wood3.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Wood3.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Wood3.Placed = False
        Me.Ex_Wood3.PlacedLeft = 0
        Me.Ex_Wood3.PlacedLevel = 0
        Me.Ex_Wood3.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Wood3.PlacedTop = 0
        Me.Ex_Wood3.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Wood3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Wood3.StackOnLevel = 0
        Me.Ex_Wood3.TabIndex = 85
        Me.Ex_Wood3.Tag = "3"
        Me.Ex_Wood3.TileBottom = 0
        Me.Ex_Wood3.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Wood3.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_38
        Me.Ex_Wood3.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Wood3.VeritcalPosition = 0
        Me.Ex_Wood3.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Wood1
        '
        Me.Ex_Wood1.ACADColor = "999"
        Me.Ex_Wood1.BackColor = System.Drawing.Color.White
        Me.Ex_Wood1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood1.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood1.Caption = ""
        Me.Ex_Wood1.Complete = False
        Me.Ex_Wood1.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Wood1.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Wood1.Imported = False
        Me.Ex_Wood1.Index = 0
        Me.Ex_Wood1.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Wood1.Level = 0
        Me.Ex_Wood1.Location = New System.Drawing.Point(18, 98)
        Me.Ex_Wood1.Name = "Ex_Wood1"
        Me.Ex_Wood1.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Wood1.PartNumber = Nothing
        Me.Ex_Wood1.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Wood1.Picture = Nothing
        Me.Ex_Wood1.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Wood1.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Wood1.Placed = False
        Me.Ex_Wood1.PlacedLeft = 0
        Me.Ex_Wood1.PlacedLevel = 0
        Me.Ex_Wood1.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Wood1.PlacedTop = 0
        Me.Ex_Wood1.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Wood1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_Wood1.StackOnLevel = 0
        Me.Ex_Wood1.TabIndex = 84
        Me.Ex_Wood1.Tag = "1"
        Me.Ex_Wood1.TileBottom = 0
        Me.Ex_Wood1.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Wood1.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_23
        Me.Ex_Wood1.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Wood1.VeritcalPosition = 0
        Me.Ex_Wood1.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Wood0
        '
        Me.Ex_Wood0.ACADColor = "999"
        Me.Ex_Wood0.BackColor = System.Drawing.Color.White
        Me.Ex_Wood0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Wood0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Wood0.ButtonColor = System.Drawing.Color.White
        Me.Ex_Wood0.Caption = ""
        Me.Ex_Wood0.Complete = False
        Me.Ex_Wood0.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Wood0.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Wood0.Imported = False
        Me.Ex_Wood0.Index = 0
        Me.Ex_Wood0.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Wood0.Level = 0
        Me.Ex_Wood0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Wood0.Name = "Ex_Wood0"
        Me.Ex_Wood0.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Wood0.PartNumber = Nothing
        Me.Ex_Wood0.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Wood0.Picture = Nothing
        Me.Ex_Wood0.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Wood0.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Wood0.Placed = False
        Me.Ex_Wood0.PlacedLeft = 0
        Me.Ex_Wood0.PlacedLevel = 0
        Me.Ex_Wood0.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Wood0.PlacedTop = 0
        Me.Ex_Wood0.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Wood0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Wood0.StackOnLevel = 0
        Me.Ex_Wood0.TabIndex = 83
        Me.Ex_Wood0.Tag = "0"
        Me.Ex_Wood0.TileBottom = 0
        Me.Ex_Wood0.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Wood0.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_15
        Me.Ex_Wood0.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Wood0.VeritcalPosition = 0
        Me.Ex_Wood0.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Location = New System.Drawing.Point(50, 130)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(50, 13)
        Me.Label226.TabIndex = 82
        Me.Label226.Text = "23cm  H "
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Location = New System.Drawing.Point(75, 7)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(133, 13)
        Me.Label184.TabIndex = 51
        Me.Label184.Text = "Wood Elements (MKEWD)"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Location = New System.Drawing.Point(52, 234)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(47, 13)
        Me.Label187.TabIndex = 26
        Me.Label187.Text = "38cm  H"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Location = New System.Drawing.Point(52, 52)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(47, 13)
        Me.Label188.TabIndex = 24
        Me.Label188.Text = "15cm  H"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor3)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor1)
        Me.TabPage3.Controls.Add(Me.Ex_WoodCorridor0)
        Me.TabPage3.Controls.Add(Me.Label227)
        Me.TabPage3.Controls.Add(Me.Label185)
        Me.TabPage3.Controls.Add(Me.Label186)
        Me.TabPage3.Controls.Add(Me.Label183)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(285, 349)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "MKEWDC"
        Me.TabPage3.ToolTipText = "Wood Elements - Corridor Width (MKEWDC)"
        '
        'Ex_WoodCorridor3
        '
        Me.Ex_WoodCorridor3.ACADColor = "999"
        Me.Ex_WoodCorridor3.BackColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodCorridor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor3.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor3.Caption = ""
        Me.Ex_WoodCorridor3.Complete = False
        Me.Ex_WoodCorridor3.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_WoodCorridor3.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_WoodCorridor3.Imported = False
        Me.Ex_WoodCorridor3.Index = 0
        Me.Ex_WoodCorridor3.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_WoodCorridor3.Level = 0
        Me.Ex_WoodCorridor3.Location = New System.Drawing.Point(18, 183)
        Me.Ex_WoodCorridor3.Name = "Ex_WoodCorridor3"
        Me.Ex_WoodCorridor3.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor3.PartNumber = Nothing
        Me.Ex_WoodCorridor3.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_WoodCorridor3.Picture = Nothing
        Me.Ex_WoodCorridor3.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_WoodCorridor3.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_WoodCorridor3.Placed = False
        Me.Ex_WoodCorridor3.PlacedLeft = 0
        Me.Ex_WoodCorridor3.PlacedLevel = 0
        Me.Ex_WoodCorridor3.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor3.PlacedTop = 0
        Me.Ex_WoodCorridor3.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_WoodCorridor3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_WoodCorridor3.StackOnLevel = 0
        Me.Ex_WoodCorridor3.TabIndex = 88
        Me.Ex_WoodCorridor3.Tag = "3"
        Me.Ex_WoodCorridor3.TileBottom = 0
        Me.Ex_WoodCorridor3.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_WoodCorridor3.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_38
        Me.Ex_WoodCorridor3.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_WoodCorridor3.VeritcalPosition = 0
        Me.Ex_WoodCorridor3.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_WoodCorridor1
        '
        Me.Ex_WoodCorridor1.ACADColor = "999"
        Me.Ex_WoodCorridor1.BackColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodCorridor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor1.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor1.Caption = ""
        Me.Ex_WoodCorridor1.Complete = False
        Me.Ex_WoodCorridor1.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_WoodCorridor1.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_WoodCorridor1.Imported = False
        Me.Ex_WoodCorridor1.Index = 0
        Me.Ex_WoodCorridor1.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_WoodCorridor1.Level = 0
    End Sub

End Class
