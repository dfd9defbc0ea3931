Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.lblOutMark3.TabIndex = 174
        Me.lblOutMark3.Visible = False
        'lblPanelOut0
        Me.lblPanelOut0.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblPanelOut0.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut0.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut0.ForeColor = System.Drawing.Color.Blue
        Me.lblPanelOut0.Location = New System.Drawing.Point(74, 415)
        Me.lblPanelOut0.Name = "lblPanelOut0"
        Me.lblPanelOut0.Size = New System.Drawing.Size(118, 14)
        Me.lblPanelOut0.TabIndex = 176
        Me.lblPanelOut0.Tag = "0"
        Me.lblPanelOut0.Text = "Screen Assembly"
        Me.lblPanelOut0.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.picHeightBox.Size = New System.Drawing.Size(310, 28)
        Me.picHeightBox.TabIndex = 158
        Me.lblTotalHeight.AutoSize = True
        Me.lblTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTotalHeight.Location = New System.Drawing.Point(63, 8)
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
        Me.lblBaseHeight.Location = New System.Drawing.Point(155, 8)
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
        Me.LabelBaseHeight.Location = New System.Drawing.Point(85, 8)
        Me.LabelBaseHeight.Name = "LabelBaseHeight"
        Me.LabelBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBaseHeight.Size = New System.Drawing.Size(73, 14)
        Me.LabelBaseHeight.TabIndex = 25
        Me.LabelBaseHeight.Text = "Frame Height:"
        Me.lblNumberOfAddOn.AutoSize = True
        Me.lblNumberOfAddOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfAddOn.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblNumberOfAddOn.Location = New System.Drawing.Point(280, 8)
        Me.lblNumberOfAddOn.Name = "lblNumberOfAddOn"
        Me.lblNumberOfAddOn.Size = New System.Drawing.Size(21, 14)
        Me.lblNumberOfAddOn.TabIndex = 30
        Me.lblNumberOfAddOn.Text = "(0)"
        Me.lblAddOnHeight.AutoSize = True
        Me.lblAddOnHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblAddOnHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAddOnHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddOnHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnHeight.Location = New System.Drawing.Point(260, 8)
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
        Me.LabelTotalHeight.Location = New System.Drawing.Point(2, 8)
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
        Me.LabelStackHeight.Location = New System.Drawing.Point(175, 8)
        Me.LabelStackHeight.Name = "LabelStackHeight"
        Me.LabelStackHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelStackHeight.Size = New System.Drawing.Size(90, 14)
        Me.LabelStackHeight.TabIndex = 28
        Me.LabelStackHeight.Text = "Clamp-On Height:"
        Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label1.Location = New System.Drawing.Point(2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 480)
        Me.Label1.TabIndex = 0
        Me.fraPanelInfo.Controls.Add(Me.lstPanelPartnumber)
        Me.fraPanelInfo.Controls.Add(Me.pnlTileProperty)
        Me.fraPanelInfo.Controls.Add(Me.Label65)
        Me.fraPanelInfo.Controls.Add(Me.txtTag2)
        Me.fraPanelInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPanelInfo.Location = New System.Drawing.Point(666, 250)
        Me.fraPanelInfo.Name = "fraPanelInfo"
        Me.fraPanelInfo.Size = New System.Drawing.Size(135, 230)
        Me.fraPanelInfo.TabIndex = 30
        Me.fraPanelInfo.TabStop = False
        Me.fraPanelInfo.Text = "Screen Assembly Info."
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
        Me.Label66.Text = "Inset Screen Properties"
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
        Me.txtTag2.TabIndex = 100
        Me.fraSave.Controls.Add(Me.txtPanelTypeDescription)
        Me.fraSave.Controls.Add(Me.Label64)
        Me.fraSave.Controls.Add(Me.lstTypesList)
        Me.fraSave.Controls.Add(Me.cboTypes)
        Me.fraSave.Controls.Add(Me.btnSaveType)
        Me.fraSave.Controls.Add(Me.Label127)
        Me.fraSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSave.Location = New System.Drawing.Point(666, 0)
        Me.fraSave.Name = "fraSave"
        Me.fraSave.Size = New System.Drawing.Size(135, 260)
        Me.fraSave.TabIndex = 29
        Me.fraSave.TabStop = False
        Me.fraSave.Text = "Save "
        Me.txtPanelTypeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPanelTypeDescription.Location = New System.Drawing.Point(2, 64)
        Me.txtPanelTypeDescription.Name = "txtPanelTypeDescription"
        Me.txtPanelTypeDescription.Size = New System.Drawing.Size(130, 20)
        Me.txtPanelTypeDescription.TabIndex = 4
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 13)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(61, 14)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "Type Name"
        Me.lstTypesList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstTypesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypesList.ContextMenuStrip = Me.mnuPopup_File
        Me.lstTypesList.FormattingEnabled = True
        Me.lstTypesList.ItemHeight = 14
        Me.lstTypesList.Location = New System.Drawing.Point(2, 86)
        Me.lstTypesList.Name = "lstTypesList"
        Me.lstTypesList.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTypesList.Size = New System.Drawing.Size(130, 156)
        Me.lstTypesList.TabIndex = 2
        Me.lstTypesList.TabStop = False
        Me.mnuPopup_File.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCOpen, Me.mnuSelectAll, Me.mnuCPreview, Me.mnuDelete, Me.ToolStripSeparator7, Me.mnuRefresh})
        Me.mnuPopup_File.Name = "mnuPopup_File"
        Me.mnuPopup_File.Size = New System.Drawing.Size(169, 120)
        Me.mnuCOpen.Image = CType(resources.GetObject("mnuCOpen.Image"), System.Drawing.Image)
        Me.mnuCOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCOpen.Name = "mnuCOpen"
        Me.mnuCOpen.Size = New System.Drawing.Size(168, 22)
        Me.mnuCOpen.Text = "&Open"
        Me.mnuSelectAll.Image = CType(resources.GetObject("mnuSelectAll.Image"), System.Drawing.Image)
        Me.mnuSelectAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSelectAll.Name = "mnuSelectAll"
        Me.mnuSelectAll.Size = New System.Drawing.Size(168, 22)
        Me.mnuSelectAll.Text = "Select All"
        Me.mnuCPreview.Image = CType(resources.GetObject("mnuCPreview.Image"), System.Drawing.Image)
        Me.mnuCPreview.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCPreview.Name = "mnuCPreview"
        Me.mnuCPreview.Size = New System.Drawing.Size(168, 22)
        Me.mnuCPreview.Text = "Preview Panel Type"
        Me.mnuDelete.Image = CType(resources.GetObject("mnuDelete.Image"), System.Drawing.Image)
        Me.mnuDelete.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDelete.Name = "mnuDelete"
        Me.mnuDelete.Size = New System.Drawing.Size(168, 22)
        Me.mnuDelete.Text = "Delete"
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(165, 6)
        Me.mnuRefresh.Image = CType(resources.GetObject("mnuRefresh.Image"), System.Drawing.Image)
        Me.mnuRefresh.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRefresh.Name = "mnuRefresh"
        Me.mnuRefresh.Size = New System.Drawing.Size(168, 22)
        Me.mnuRefresh.Text = "Refresh"
        Me.cboTypes.FormattingEnabled = True
        Me.cboTypes.Location = New System.Drawing.Point(2, 27)
        Me.cboTypes.MaxLength = 20
        Me.cboTypes.Name = "cboTypes"
        Me.cboTypes.Size = New System.Drawing.Size(105, 22)
        Me.cboTypes.TabIndex = 1
        Me.cboTypes.TabStop = False
        Me.btnSaveType.AutoSize = True
        Me.btnSaveType.BackgroundImage = CType(resources.GetObject("btnSaveType.BackgroundImage"), System.Drawing.Image)
        Me.btnSaveType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnSaveType.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnSaveType.FlatAppearance.BorderSize = 0
        Me.btnSaveType.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSaveType.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.btnSaveType.Location = New System.Drawing.Point(109, 26)
        Me.btnSaveType.Name = "btnSaveType"
        Me.btnSaveType.Size = New System.Drawing.Size(22, 22)
        Me.btnSaveType.TabIndex = 0
        Me.btnSaveType.TabStop = False
        Me.btnSaveType.UseVisualStyleBackColor = True
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(6, 50)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(88, 14)
        Me.Label127.TabIndex = 5
        Me.Label127.Text = "Type Description"
        Me.Tab_Page8.Controls.Add(Me.tbElevatedPanelWall)
        Me.Tab_Page8.Location = New System.Drawing.Point(332, 63)
        Me.Tab_Page8.Name = "Tab_Page8"
        Me.Tab_Page8.Padding = New System.Drawing.Point(91, 3)
        Me.Tab_Page8.SelectedIndex = 0
        Me.Tab_Page8.Size = New System.Drawing.Size(292, 420)
        Me.Tab_Page8.TabIndex = 75
        Me.Tab_Page8.Tag = "8"
        Me.tbElevatedPanelWall.BackColor = System.Drawing.Color.White
        Me.tbElevatedPanelWall.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbElevatedPanelWall.Controls.Add(Me.Ex_ScreenAssembly4)
        Me.tbElevatedPanelWall.Controls.Add(Me.Ex_ScreenAssembly1)
        Me.tbElevatedPanelWall.Controls.Add(Me.Label3)
        Me.tbElevatedPanelWall.Controls.Add(Me.Ex_ScreenAssembly2)
        Me.tbElevatedPanelWall.Controls.Add(Me.Ex_ScreenAssembly3)
        Me.tbElevatedPanelWall.Controls.Add(Me.Label29)
        Me.tbElevatedPanelWall.Controls.Add(Me.Label24)
        Me.tbElevatedPanelWall.Controls.Add(Me.Ex_ScreenAssembly0)
        Me.tbElevatedPanelWall.Controls.Add(Me.Label28)
        Me.tbElevatedPanelWall.Controls.Add(Me.Label25)
        Me.tbElevatedPanelWall.Location = New System.Drawing.Point(4, 22)
        Me.tbElevatedPanelWall.Name = "tbElevatedPanelWall"
        Me.tbElevatedPanelWall.Size = New System.Drawing.Size(284, 394)
        Me.tbElevatedPanelWall.TabIndex = 1
        Me.tbElevatedPanelWall.Text = "Screen Assembly (JX)"
        Me.tbElevatedPanelWall.UseVisualStyleBackColor = True
        Me.Ex_ScreenAssembly4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_ScreenAssembly4.Image = CType(resources.GetObject("Ex_ScreenAssembly4.Image"), System.Drawing.Image)
        Me.Ex_ScreenAssembly4.Location = New System.Drawing.Point(164, 216)
        Me.Ex_ScreenAssembly4.Name = "Ex_ScreenAssembly4"
        Me.Ex_ScreenAssembly4.Size = New System.Drawing.Size(85, 134)
        Me.Ex_ScreenAssembly4.TabIndex = 100
        Me.Ex_ScreenAssembly4.TabStop = False
        Me.Ex_ScreenAssembly4.Tag = "4"
        Me.Ex_ScreenAssembly1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_ScreenAssembly1.Image = CType(resources.GetObject("Ex_ScreenAssembly1.Image"), System.Drawing.Image)
        Me.Ex_ScreenAssembly1.Location = New System.Drawing.Point(43, 123)
        Me.Ex_ScreenAssembly1.Name = "Ex_ScreenAssembly1"
        Me.Ex_ScreenAssembly1.Size = New System.Drawing.Size(85, 74)
        Me.Ex_ScreenAssembly1.TabIndex = 97
        Me.Ex_ScreenAssembly1.TabStop = False
        Me.Ex_ScreenAssembly1.Tag = "1"
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(188, 354)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(36, 14)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "83""  H"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_ScreenAssembly2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_ScreenAssembly2.Image = CType(resources.GetObject("Ex_ScreenAssembly2.Image"), System.Drawing.Image)
        Me.Ex_ScreenAssembly2.Location = New System.Drawing.Point(164, 38)
        Me.Ex_ScreenAssembly2.Name = "Ex_ScreenAssembly2"
        Me.Ex_ScreenAssembly2.Size = New System.Drawing.Size(85, 87)
        Me.Ex_ScreenAssembly2.TabIndex = 96
        Me.Ex_ScreenAssembly2.TabStop = False
        Me.Ex_ScreenAssembly2.Tag = "2"
        Me.Ex_ScreenAssembly3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_ScreenAssembly3.Image = CType(resources.GetObject("Ex_ScreenAssembly3.Image"), System.Drawing.Image)
        Me.Ex_ScreenAssembly3.Location = New System.Drawing.Point(43, 245)
        Me.Ex_ScreenAssembly3.Name = "Ex_ScreenAssembly3"
        Me.Ex_ScreenAssembly3.Size = New System.Drawing.Size(85, 105)
        Me.Ex_ScreenAssembly3.TabIndex = 95
        Me.Ex_ScreenAssembly3.TabStop = False
        Me.Ex_ScreenAssembly3.Tag = "3"
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(67, 82)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(36, 14)
        Me.Label29.TabIndex = 91
        Me.Label29.Text = "23""  H"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(67, 200)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(36, 14)
        Me.Label24.TabIndex = 98
        Me.Label24.Text = "43""  H"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_ScreenAssembly0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_ScreenAssembly0.Image = CType(resources.GetObject("Ex_ScreenAssembly0.Image"), System.Drawing.Image)
        Me.Ex_ScreenAssembly0.Location = New System.Drawing.Point(43, 38)
        Me.Ex_ScreenAssembly0.Name = "Ex_ScreenAssembly0"
        Me.Ex_ScreenAssembly0.Size = New System.Drawing.Size(85, 41)
        Me.Ex_ScreenAssembly0.TabIndex = 92
        Me.Ex_ScreenAssembly0.TabStop = False
        Me.Ex_ScreenAssembly0.Tag = "0"
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(67, 354)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(36, 14)
        Me.Label28.TabIndex = 93
        Me.Label28.Text = "63""  H"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(188, 127)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(36, 14)
        Me.Label25.TabIndex = 94
        Me.Label25.Text = "51""  H"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tab_Page7.Controls.Add(Me.tabSingleGlazed)
        Me.Tab_Page7.Location = New System.Drawing.Point(332, 63)
        Me.Tab_Page7.Name = "Tab_Page7"
        Me.Tab_Page7.Padding = New System.Drawing.Point(68, 3)
        Me.Tab_Page7.SelectedIndex = 0
        Me.Tab_Page7.Size = New System.Drawing.Size(292, 420)
        Me.Tab_Page7.TabIndex = 88
        Me.Tab_Page7.TabStop = False
        Me.Tab_Page7.Tag = "7"
        Me.tabSingleGlazed.AutoScroll = True
        Me.tabSingleGlazed.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.tabSingleGlazed.BackColor = System.Drawing.Color.White
        Me.tabSingleGlazed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabSingleGlazed.Controls.Add(Me.Label6)
        Me.tabSingleGlazed.Controls.Add(Me.ex_Translucent6)
        Me.tabSingleGlazed.Controls.Add(Me.Label22)
        Me.tabSingleGlazed.Controls.Add(Me.ex_Translucent9)
        Me.tabSingleGlazed.Controls.Add(Me.Label18)
        Me.tabSingleGlazed.Controls.Add(Me.Label19)
        Me.tabSingleGlazed.Controls.Add(Me.ex_Translucent8)
        Me.tabSingleGlazed.Controls.Add(Me.ex_Translucent7)
        Me.tabSingleGlazed.Controls.Add(Me.Label16)
        Me.tabSingleGlazed.Controls.Add(Me.ex_Translucent5)
        Me.tabSingleGlazed.Controls.Add(Me.Label17)
        Me.tabSingleGlazed.Controls.Add(Me.ex_Translucent4)
        Me.tabSingleGlazed.Location = New System.Drawing.Point(4, 22)
        Me.tabSingleGlazed.Name = "tabSingleGlazed"
        Me.tabSingleGlazed.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSingleGlazed.Size = New System.Drawing.Size(284, 394)
        Me.tabSingleGlazed.TabIndex = 0
        Me.tabSingleGlazed.Text = "Translucent Inset Screen (JCA)"
        Me.tabSingleGlazed.UseVisualStyleBackColor = True
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(59, 359)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "40""  H"
        Me.ex_Translucent6.Image = CType(resources.GetObject("ex_Translucent6.Image"), System.Drawing.Image)
        Me.ex_Translucent6.Location = New System.Drawing.Point(17, 210)
        Me.ex_Translucent6.Name = "ex_Translucent6"
        Me.ex_Translucent6.Size = New System.Drawing.Size(115, 148)
        Me.ex_Translucent6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Translucent6.TabIndex = 53
        Me.ex_Translucent6.TabStop = False
        Me.ex_Translucent6.Tag = "6"
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(459, 319)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 13)
        Me.Label22.TabIndex = 52
        Me.Label22.Text = "80""  H"
        Me.ex_Translucent9.Image = CType(resources.GetObject("ex_Translucent9.Image"), System.Drawing.Image)
        Me.ex_Translucent9.Location = New System.Drawing.Point(420, 10)
        Me.ex_Translucent9.Name = "ex_Translucent9"
        Me.ex_Translucent9.Size = New System.Drawing.Size(115, 308)
        Me.ex_Translucent9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Translucent9.TabIndex = 51
        Me.ex_Translucent9.TabStop = False
        Me.ex_Translucent9.Tag = "9"
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(188, 193)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 13)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = "48""  H"
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(327, 240)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(38, 13)
        Me.Label19.TabIndex = 48
        Me.Label19.Text = "60""  H"
        Me.ex_Translucent8.Image = CType(resources.GetObject("ex_Translucent8.Image"), System.Drawing.Image)
        Me.ex_Translucent8.Location = New System.Drawing.Point(285, 10)
        Me.ex_Translucent8.Name = "ex_Translucent8"
        Me.ex_Translucent8.Size = New System.Drawing.Size(115, 228)
        Me.ex_Translucent8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Translucent8.TabIndex = 47
        Me.ex_Translucent8.TabStop = False
        Me.ex_Translucent8.Tag = "8"
        Me.ex_Translucent7.Image = CType(resources.GetObject("ex_Translucent7.Image"), System.Drawing.Image)
        Me.ex_Translucent7.Location = New System.Drawing.Point(150, 10)
        Me.ex_Translucent7.Name = "ex_Translucent7"
        Me.ex_Translucent7.Size = New System.Drawing.Size(115, 180)
        Me.ex_Translucent7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Translucent7.TabIndex = 45
        Me.ex_Translucent7.TabStop = False
        Me.ex_Translucent7.Tag = "7"
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(57, 195)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 13)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "28""  H"
        Me.ex_Translucent5.Image = CType(resources.GetObject("ex_Translucent5.Image"), System.Drawing.Image)
        Me.ex_Translucent5.Location = New System.Drawing.Point(19, 94)
        Me.ex_Translucent5.Name = "ex_Translucent5"
        Me.ex_Translucent5.Size = New System.Drawing.Size(115, 100)
        Me.ex_Translucent5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Translucent5.TabIndex = 41
        Me.ex_Translucent5.TabStop = False
        Me.ex_Translucent5.Tag = "5"
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(57, 79)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(38, 13)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "20""  H"
        Me.ex_Translucent4.Image = CType(resources.GetObject("ex_Translucent4.Image"), System.Drawing.Image)
        Me.ex_Translucent4.Location = New System.Drawing.Point(19, 10)
        Me.ex_Translucent4.Name = "ex_Translucent4"
        Me.ex_Translucent4.Size = New System.Drawing.Size(115, 68)
        Me.ex_Translucent4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ex_Translucent4.TabIndex = 39
        Me.ex_Translucent4.TabStop = False
        Me.ex_Translucent4.Tag = "4"
        Me.Tab_Page4.Controls.Add(Me.TabPage3)
        Me.Tab_Page4.Location = New System.Drawing.Point(332, 63)
        Me.Tab_Page4.Name = "Tab_Page4"
        Me.Tab_Page4.Padding = New System.Drawing.Point(72, 3)
        Me.Tab_Page4.SelectedIndex = 0
        Me.Tab_Page4.Size = New System.Drawing.Size(292, 420)
        Me.Tab_Page4.TabIndex = 90
        Me.Tab_Page4.TabStop = False
        Me.Tab_Page4.Tag = "4"
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.Ex_Membrane9)
        Me.TabPage3.Controls.Add(Me.Label35)
        Me.TabPage3.Controls.Add(Me.Ex_Membrane8)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.Ex_Membrane7)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.Ex_Membrane6)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.Ex_Membrane5)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.Ex_Membrane4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(284, 394)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Membrane Inset Screen (JCS)"
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(467, 320)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(38, 13)
        Me.Label34.TabIndex = 62
        Me.Label34.Text = "80""  H"
        Me.Ex_Membrane9.Image = CType(resources.GetObject("Ex_Membrane9.Image"), System.Drawing.Image)
        Me.Ex_Membrane9.Location = New System.Drawing.Point(420, 10)
        Me.Ex_Membrane9.Name = "Ex_Membrane9"
        Me.Ex_Membrane9.Size = New System.Drawing.Size(115, 308)
        Me.Ex_Membrane9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Membrane9.TabIndex = 61
        Me.Ex_Membrane9.TabStop = False
        Me.Ex_Membrane9.Tag = "9"
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Location = New System.Drawing.Point(326, 240)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(38, 13)
        Me.Label35.TabIndex = 60
        Me.Label35.Text = "60""  H"
        Me.Ex_Membrane8.Image = CType(resources.GetObject("Ex_Membrane8.Image"), System.Drawing.Image)
        Me.Ex_Membrane8.Location = New System.Drawing.Point(285, 10)
        Me.Ex_Membrane8.Name = "Ex_Membrane8"
        Me.Ex_Membrane8.Size = New System.Drawing.Size(115, 228)
        Me.Ex_Membrane8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Membrane8.TabIndex = 59
        Me.Ex_Membrane8.TabStop = False
        Me.Ex_Membrane8.Tag = "8"
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Location = New System.Drawing.Point(188, 193)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(38, 13)
        Me.Label36.TabIndex = 58
        Me.Label36.Text = "48""  H"
        Me.Ex_Membrane7.Image = CType(resources.GetObject("Ex_Membrane7.Image"), System.Drawing.Image)
        Me.Ex_Membrane7.Location = New System.Drawing.Point(150, 10)
        Me.Ex_Membrane7.Name = "Ex_Membrane7"
        Me.Ex_Membrane7.Size = New System.Drawing.Size(115, 180)
        Me.Ex_Membrane7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Membrane7.TabIndex = 57
        Me.Ex_Membrane7.TabStop = False
        Me.Ex_Membrane7.Tag = "7"
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(55, 359)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(38, 13)
        Me.Label37.TabIndex = 56
        Me.Label37.Text = "40""  H"
        Me.Ex_Membrane6.Image = CType(resources.GetObject("Ex_Membrane6.Image"), System.Drawing.Image)
        Me.Ex_Membrane6.Location = New System.Drawing.Point(17, 210)
        Me.Ex_Membrane6.Name = "Ex_Membrane6"
        Me.Ex_Membrane6.Size = New System.Drawing.Size(115, 148)
        Me.Ex_Membrane6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Membrane6.TabIndex = 55
        Me.Ex_Membrane6.TabStop = False
        Me.Ex_Membrane6.Tag = "6"
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(55, 195)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(38, 13)
        Me.Label38.TabIndex = 54
        Me.Label38.Text = "28""  H"
        Me.Ex_Membrane5.Image = CType(resources.GetObject("Ex_Membrane5.Image"), System.Drawing.Image)
        Me.Ex_Membrane5.Location = New System.Drawing.Point(17, 94)
        Me.Ex_Membrane5.Name = "Ex_Membrane5"
        Me.Ex_Membrane5.Size = New System.Drawing.Size(115, 100)
        Me.Ex_Membrane5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Membrane5.TabIndex = 53
        Me.Ex_Membrane5.TabStop = False
        Me.Ex_Membrane5.Tag = "5"
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(55, 79)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(38, 13)
        Me.Label39.TabIndex = 52
        Me.Label39.Text = "20""  H"
        Me.Ex_Membrane4.Image = CType(resources.GetObject("Ex_Membrane4.Image"), System.Drawing.Image)
        Me.Ex_Membrane4.Location = New System.Drawing.Point(17, 10)
        Me.Ex_Membrane4.Name = "Ex_Membrane4"
        Me.Ex_Membrane4.Size = New System.Drawing.Size(115, 68)
        Me.Ex_Membrane4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Membrane4.TabIndex = 51
        Me.Ex_Membrane4.TabStop = False
        Me.Ex_Membrane4.Tag = "4"
        Me.Tab_Page1.Controls.Add(Me.TabPage4)
        Me.Tab_Page1.Location = New System.Drawing.Point(332, 63)
        Me.Tab_Page1.Name = "Tab_Page1"
        Me.Tab_Page1.Padding = New System.Drawing.Point(83, 3)
        Me.Tab_Page1.SelectedIndex = 0
        Me.Tab_Page1.Size = New System.Drawing.Size(292, 420)
        Me.Tab_Page1.TabIndex = 82
        Me.Tab_Page1.TabStop = False
        Me.Tab_Page1.Tag = "1"
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.Ex_Fabric8)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.Ex_Fabric7)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.Ex_Fabric6)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.Ex_Fabric5)
        Me.TabPage4.Controls.Add(Me.Label31)
        Me.TabPage4.Controls.Add(Me.Ex_Fabric4)
    End Sub

End Class
