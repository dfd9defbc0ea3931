Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'InsidePanel_0
        '
        Me.InsidePanel_0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsidePanel_0.BackColor = System.Drawing.Color.White
        Me.InsidePanel_0.BackgroundImage = My.Resources.Resources.PanelFrame
        Me.InsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_3)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_2)
        Me.InsidePanel_0.Controls.Add(Me.MarkInside_1)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark3)
        Me.InsidePanel_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InsidePanel_0.Location = New System.Drawing.Point(125, 92)
        Me.InsidePanel_0.Name = "InsidePanel_0"
        Me.InsidePanel_0.Size = New System.Drawing.Size(118, 198)
        Me.InsidePanel_0.TabIndex = 6
        Me.InsidePanel_0.Tag = "0"
        '
        'lblInMark3
        '
        Me.lblInMark3.BackColor = System.Drawing.Color.Black
        Me.lblInMark3.Location = New System.Drawing.Point(2, 132)
        Me.lblInMark3.Name = "lblInMark3"
        Me.lblInMark3.Size = New System.Drawing.Size(115, 1)
        Me.lblInMark3.TabIndex = 175
        '
        'OutsidePanel_0
        '
        Me.OutsidePanel_0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutsidePanel_0.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_0.BackgroundImage = CType(resources.GetObject("OutsidePanel_0.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_3)
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_2)
        Me.OutsidePanel_0.Controls.Add(Me.MarkOutside_1)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark3)
        Me.OutsidePanel_0.Location = New System.Drawing.Point(1, 92)
        Me.OutsidePanel_0.Name = "OutsidePanel_0"
        Me.OutsidePanel_0.Size = New System.Drawing.Size(118, 198)
        Me.OutsidePanel_0.TabIndex = 5
        Me.OutsidePanel_0.Tag = "0"
        '
        'lblOutMark3
        '
        Me.lblOutMark3.BackColor = System.Drawing.Color.Black
        Me.lblOutMark3.Location = New System.Drawing.Point(0, 132)
        Me.lblOutMark3.Name = "lblOutMark3"
        Me.lblOutMark3.Size = New System.Drawing.Size(115, 1)
        Me.lblOutMark3.TabIndex = 175
        '
        'lblPanelOut0
        '
        Me.lblPanelOut0.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblPanelOut0.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut0.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPanelOut0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut0.ForeColor = System.Drawing.Color.Blue
        Me.lblPanelOut0.Location = New System.Drawing.Point(6, 311)
        Me.lblPanelOut0.Name = "lblPanelOut0"
        Me.lblPanelOut0.Size = New System.Drawing.Size(232, 13)
        Me.lblPanelOut0.TabIndex = 176
        Me.lblPanelOut0.Tag = "0"
        Me.lblPanelOut0.Text = "Elevated Panel Wall"
        Me.lblPanelOut0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTopTrimText
        '
        Me.lblTopTrimText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTopTrimText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopTrimText.ForeColor = System.Drawing.Color.Black
        Me.lblTopTrimText.Location = New System.Drawing.Point(3, 1)
        Me.lblTopTrimText.Name = "lblTopTrimText"
        Me.lblTopTrimText.Size = New System.Drawing.Size(114, 14)
        Me.lblTopTrimText.TabIndex = 171
        Me.lblTopTrimText.Text = "Top Trim"
        Me.lblTopTrimText.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblToptrim
        '
        Me.lblToptrim.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblToptrim.AutoSize = True
        Me.lblToptrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblToptrim.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToptrim.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblToptrim.Location = New System.Drawing.Point(125, 1)
        Me.lblToptrim.Name = "lblToptrim"
        Me.lblToptrim.Size = New System.Drawing.Size(14, 14)
        Me.lblToptrim.TabIndex = 169
        Me.lblToptrim.Text = "N"
        '
        'picTopTrimOption
        '
        Me.picTopTrimOption.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTopTrimOption.BackColor = System.Drawing.Color.Transparent
        Me.picTopTrimOption.ContextMenuStrip = Me.mnuPopupPanel
        Me.picTopTrimOption.Location = New System.Drawing.Point(176, 2)
        Me.picTopTrimOption.Name = "picTopTrimOption"
        Me.picTopTrimOption.Size = New System.Drawing.Size(11, 11)
        Me.picTopTrimOption.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTopTrimOption.TabIndex = 182
        Me.picTopTrimOption.TabStop = False
        Me.picTopTrimOption.Tag = "0"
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
        Me.picHeightBox.Size = New System.Drawing.Size(295, 28)
        Me.picHeightBox.TabIndex = 158
        '
        'lblTotalHeight
        '
        Me.lblTotalHeight.AutoSize = True
        Me.lblTotalHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblTotalHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotalHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalHeight.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTotalHeight.Location = New System.Drawing.Point(65, 8)
        Me.lblTotalHeight.Name = "lblTotalHeight"
        Me.lblTotalHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalHeight.Size = New System.Drawing.Size(25, 14)
        Me.lblTotalHeight.TabIndex = 27
        Me.lblTotalHeight.Text = "000"
        '
        'lblBaseHeight
        '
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
        '
        'LabelBaseHeight
        '
        Me.LabelBaseHeight.AutoSize = True
        Me.LabelBaseHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelBaseHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBaseHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBaseHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelBaseHeight.Location = New System.Drawing.Point(93, 8)
        Me.LabelBaseHeight.Name = "LabelBaseHeight"
        Me.LabelBaseHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBaseHeight.Size = New System.Drawing.Size(68, 14)
        Me.LabelBaseHeight.TabIndex = 25
        Me.LabelBaseHeight.Text = "Base Height:"
        '
        'lblNumberOfAddOn
        '
        Me.lblNumberOfAddOn.AutoSize = True
        Me.lblNumberOfAddOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfAddOn.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblNumberOfAddOn.Location = New System.Drawing.Point(270, 8)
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
        Me.lblAddOnHeight.Location = New System.Drawing.Point(253, 8)
        Me.lblAddOnHeight.Name = "lblAddOnHeight"
        Me.lblAddOnHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddOnHeight.Size = New System.Drawing.Size(19, 14)
        Me.lblAddOnHeight.TabIndex = 26
        Me.lblAddOnHeight.Text = "00"
        '
        'LabelTotalHeight
        '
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
        '
        'LabelStackHeight
        '
        Me.LabelStackHeight.AutoSize = True
        Me.LabelStackHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.LabelStackHeight.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelStackHeight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStackHeight.ForeColor = System.Drawing.Color.Black
        Me.LabelStackHeight.Location = New System.Drawing.Point(178, 8)
        Me.LabelStackHeight.Name = "LabelStackHeight"
        Me.LabelStackHeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelStackHeight.Size = New System.Drawing.Size(81, 14)
        Me.LabelStackHeight.TabIndex = 28
        Me.LabelStackHeight.Text = "Add-On Height:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label1.Location = New System.Drawing.Point(2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(318, 433)
        Me.Label1.TabIndex = 0
        '
        'fraPanelInfo
        '
        Me.fraPanelInfo.Controls.Add(Me.lstPanelPartnumber)
        Me.fraPanelInfo.Controls.Add(Me.pnlTileProperty)
        Me.fraPanelInfo.Controls.Add(Me.Label65)
        Me.fraPanelInfo.Controls.Add(Me.txtTag2)
        Me.fraPanelInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPanelInfo.Location = New System.Drawing.Point(660, 203)
        Me.fraPanelInfo.Name = "fraPanelInfo"
        Me.fraPanelInfo.Size = New System.Drawing.Size(135, 230)
        Me.fraPanelInfo.TabIndex = 30
        Me.fraPanelInfo.TabStop = False
        Me.fraPanelInfo.Text = "Panel Information"
        '
        'lstPanelPartnumber
        '
        Me.lstPanelPartnumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstPanelPartnumber.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPanelPartnumber.FormattingEnabled = True
        Me.lstPanelPartnumber.ItemHeight = 12
        Me.lstPanelPartnumber.Location = New System.Drawing.Point(2, 190)
        Me.lstPanelPartnumber.Name = "lstPanelPartnumber"
        Me.lstPanelPartnumber.Size = New System.Drawing.Size(130, 38)
        Me.lstPanelPartnumber.TabIndex = 6
        Me.lstPanelPartnumber.TabStop = False
        '
        'pnlTileProperty
        '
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
        '
        'lblPropPanelPartnum
        '
        Me.lblPropPanelPartnum.AutoSize = True
        Me.lblPropPanelPartnum.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelPartnum.Location = New System.Drawing.Point(44, 121)
        Me.lblPropPanelPartnum.Name = "lblPropPanelPartnum"
        Me.lblPropPanelPartnum.Size = New System.Drawing.Size(40, 12)
        Me.lblPropPanelPartnum.TabIndex = 16
        Me.lblPropPanelPartnum.Text = "#######"
        '
        'lblPropPanelColor
        '
        Me.lblPropPanelColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.lblPropPanelColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPropPanelColor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelColor.Location = New System.Drawing.Point(47, 106)
        Me.lblPropPanelColor.Name = "lblPropPanelColor"
        Me.lblPropPanelColor.Size = New System.Drawing.Size(70, 14)
        Me.lblPropPanelColor.TabIndex = 15
        Me.lblPropPanelColor.Text = "                      "
        '
        'lblPropPanelLocation
        '
        Me.lblPropPanelLocation.AutoSize = True
        Me.lblPropPanelLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelLocation.Location = New System.Drawing.Point(47, 91)
        Me.lblPropPanelLocation.Name = "lblPropPanelLocation"
        Me.lblPropPanelLocation.Size = New System.Drawing.Size(52, 12)
        Me.lblPropPanelLocation.TabIndex = 14
        Me.lblPropPanelLocation.Text = "Base frame"
        '
        'lblPropPanelWidth
        '
        Me.lblPropPanelWidth.AutoSize = True
        Me.lblPropPanelWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelWidth.ForeColor = System.Drawing.Color.Gray
        Me.lblPropPanelWidth.Location = New System.Drawing.Point(47, 76)
        Me.lblPropPanelWidth.Name = "lblPropPanelWidth"
        Me.lblPropPanelWidth.Size = New System.Drawing.Size(15, 12)
        Me.lblPropPanelWidth.TabIndex = 13
        Me.lblPropPanelWidth.Text = "xx"
        '
        'lblPropPanelHeight
        '
        Me.lblPropPanelHeight.AutoSize = True
        Me.lblPropPanelHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelHeight.Location = New System.Drawing.Point(48, 61)
        Me.lblPropPanelHeight.Name = "lblPropPanelHeight"
        Me.lblPropPanelHeight.Size = New System.Drawing.Size(15, 12)
        Me.lblPropPanelHeight.TabIndex = 12
        Me.lblPropPanelHeight.Text = "32"
        '
        'lblPropPanelLevel
        '
        Me.lblPropPanelLevel.AutoSize = True
        Me.lblPropPanelLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelLevel.Location = New System.Drawing.Point(48, 46)
        Me.lblPropPanelLevel.Name = "lblPropPanelLevel"
        Me.lblPropPanelLevel.Size = New System.Drawing.Size(10, 12)
        Me.lblPropPanelLevel.TabIndex = 11
        Me.lblPropPanelLevel.Text = "2"
        '
        'lblPropPanelSide
        '
        Me.lblPropPanelSide.AutoSize = True
        Me.lblPropPanelSide.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelSide.Location = New System.Drawing.Point(48, 31)
        Me.lblPropPanelSide.Name = "lblPropPanelSide"
        Me.lblPropPanelSide.Size = New System.Drawing.Size(37, 12)
        Me.lblPropPanelSide.TabIndex = 10
        Me.lblPropPanelSide.Text = "Outside"
        '
        'lblPropPanelType
        '
        Me.lblPropPanelType.AutoSize = True
        Me.lblPropPanelType.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelType.Location = New System.Drawing.Point(47, 16)
        Me.lblPropPanelType.Name = "lblPropPanelType"
        Me.lblPropPanelType.Size = New System.Drawing.Size(42, 12)
        Me.lblPropPanelType.TabIndex = 9
        Me.lblPropPanelType.Text = "Tackable"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(17, 121)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(26, 12)
        Me.Label71.TabIndex = 8
        Me.Label71.Text = "PN#:"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(14, 106)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(30, 12)
        Me.Label72.TabIndex = 7
        Me.Label72.Text = "Color:"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(-2, 91)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(43, 12)
        Me.Label73.TabIndex = 6
        Me.Label73.Text = "Location:"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(12, 76)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(32, 12)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "Width:"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(15, 61)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(30, 12)
        Me.Label70.TabIndex = 4
        Me.Label70.Text = "Hight:"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(13, 46)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(31, 12)
        Me.Label69.TabIndex = 3
        Me.Label69.Text = "Level:"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(18, 31)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(26, 12)
        Me.Label68.TabIndex = 2
        Me.Label68.Text = "Side:"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(15, 16)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(28, 12)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "Type:"
        '
        'Label66
        '
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(-1, -1)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(131, 15)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "Element Properties"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(7, 12)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(49, 14)
        Me.Label65.TabIndex = 4
        Me.Label65.Text = "sif Tag 2"
        '
        'txtTag2
        '
        Me.txtTag2.BackColor = System.Drawing.Color.White
        Me.txtTag2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag2.Location = New System.Drawing.Point(2, 26)
        Me.txtTag2.MaxLength = 20
        Me.txtTag2.Name = "txtTag2"
        Me.txtTag2.Size = New System.Drawing.Size(130, 20)
        Me.txtTag2.TabIndex = 100
        '
        'Tab_Page7
        '
        Me.Tab_Page7.Controls.Add(Me.tabSingleGlazedD)
        Me.Tab_Page7.Controls.Add(Me.tabDoubleGlazedD)
        Me.Tab_Page7.Controls.Add(Me.tabSingleGlazedL)
        Me.Tab_Page7.Controls.Add(Me.tabDoubleGlazedL)
        Me.Tab_Page7.Location = New System.Drawing.Point(326, 61)
        Me.Tab_Page7.Multiline = True
        Me.Tab_Page7.Name = "Tab_Page7"
        Me.Tab_Page7.Padding = New System.Drawing.Point(9, 3)
        Me.Tab_Page7.SelectedIndex = 0
        Me.Tab_Page7.Size = New System.Drawing.Size(290, 375)
        Me.Tab_Page7.TabIndex = 88
        Me.Tab_Page7.TabStop = False
        Me.Tab_Page7.Tag = "7"
        '
        'tabSingleGlazedD
        '
        Me.tabSingleGlazedD.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.tabSingleGlazedD.BackColor = System.Drawing.Color.White
        Me.tabSingleGlazedD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabSingleGlazedD.Controls.Add(Me.Label182)
        Me.tabSingleGlazedD.Controls.Add(Me.Ex_SingleGlazedD2)
        Me.tabSingleGlazedD.Controls.Add(Me.Label6)
        Me.tabSingleGlazedD.Controls.Add(Me.Label26)
        Me.tabSingleGlazedD.Controls.Add(Me.Label27)
        Me.tabSingleGlazedD.Controls.Add(Me.Label31)
        Me.tabSingleGlazedD.Controls.Add(Me.Ex_SingleGlazedD5)
        Me.tabSingleGlazedD.Controls.Add(Me.Ex_SingleGlazedD4)
        Me.tabSingleGlazedD.Controls.Add(Me.Ex_SingleGlazedD3)
        Me.tabSingleGlazedD.Controls.Add(Me.Ex_SingleGlazedD1)
        Me.tabSingleGlazedD.Controls.Add(Me.Ex_SingleGlazedD0)
        Me.tabSingleGlazedD.Controls.Add(Me.Label32)
        Me.tabSingleGlazedD.Controls.Add(Me.Label79)
        Me.tabSingleGlazedD.Location = New System.Drawing.Point(4, 40)
        Me.tabSingleGlazedD.Name = "tabSingleGlazedD"
        Me.tabSingleGlazedD.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSingleGlazedD.Size = New System.Drawing.Size(282, 331)
        Me.tabSingleGlazedD.TabIndex = 0
        Me.tabSingleGlazedD.Text = "Window - Single GlazedD"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.Color.Transparent
        Me.Label182.Location = New System.Drawing.Point(48, 218)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(41, 13)
        Me.Label182.TabIndex = 179
        Me.Label182.Text = "15""  H "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(48, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 13)
        Me.Label6.TabIndex = 177
        Me.Label6.Text = "13""  H "
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(48, 310)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 13)
        Me.Label26.TabIndex = 176
        Me.Label26.Text = "22""  H "
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(178, 129)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 13)
        Me.Label27.TabIndex = 175
        Me.Label27.Text = "24""  H "
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(178, 310)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(41, 13)
        Me.Label31.TabIndex = 174
        Me.Label31.Text = "37""  H "
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(51, 84)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(35, 13)
        Me.Label32.TabIndex = 168
        Me.Label32.Text = "9""  H "
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Location = New System.Drawing.Point(52, 18)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(178, 13)
        Me.Label79.TabIndex = 82
        Me.Label79.Text = "Window - Single Glazed (UNEWSR)"
        '
        'tabDoubleGlazedD
        '
        Me.tabDoubleGlazedD.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.tabDoubleGlazedD.BackColor = System.Drawing.Color.White
        Me.tabDoubleGlazedD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabDoubleGlazedD.Controls.Add(Me.Label183)
        Me.tabDoubleGlazedD.Controls.Add(Me.Label38)
        Me.tabDoubleGlazedD.Controls.Add(Me.Label49)
        Me.tabDoubleGlazedD.Controls.Add(Me.Label50)
        Me.tabDoubleGlazedD.Controls.Add(Me.Label51)
        Me.tabDoubleGlazedD.Controls.Add(Me.Label52)
        Me.tabDoubleGlazedD.Controls.Add(Me.Label87)
        Me.tabDoubleGlazedD.Controls.Add(Me.Ex_DoubleGlazedD2)
        Me.tabDoubleGlazedD.Controls.Add(Me.Ex_DoubleGlazedD5)
        Me.tabDoubleGlazedD.Controls.Add(Me.Ex_DoubleGlazedD4)
        Me.tabDoubleGlazedD.Controls.Add(Me.Ex_DoubleGlazedD3)
        Me.tabDoubleGlazedD.Controls.Add(Me.Ex_DoubleGlazedD1)
        Me.tabDoubleGlazedD.Controls.Add(Me.Ex_DoubleGlazedD0)
        Me.tabDoubleGlazedD.Location = New System.Drawing.Point(4, 40)
        Me.tabDoubleGlazedD.Name = "tabDoubleGlazedD"
        Me.tabDoubleGlazedD.Size = New System.Drawing.Size(282, 331)
        Me.tabDoubleGlazedD.TabIndex = 1
        Me.tabDoubleGlazedD.Text = "Window - Double GlazedD"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Location = New System.Drawing.Point(48, 218)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(41, 13)
        Me.Label183.TabIndex = 189
        Me.Label183.Text = "15""  H "
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(48, 148)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(41, 13)
        Me.Label38.TabIndex = 187
        Me.Label38.Text = "13""  H "
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Location = New System.Drawing.Point(48, 310)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(41, 13)
        Me.Label49.TabIndex = 186
        Me.Label49.Text = "22""  H "
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Location = New System.Drawing.Point(178, 129)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(41, 13)
        Me.Label50.TabIndex = 185
        Me.Label50.Text = "24""  H "
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(178, 310)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(41, 13)
        Me.Label51.TabIndex = 184
        Me.Label51.Text = "37""  H "
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(51, 84)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(35, 13)
        Me.Label52.TabIndex = 178
        Me.Label52.Text = "9""  H "
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Location = New System.Drawing.Point(49, 18)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(184, 13)
        Me.Label87.TabIndex = 84
        Me.Label87.Text = "Window - Double Glazed (UNEWDR)"
        '
        'tabSingleGlazedL
        '
        Me.tabSingleGlazedL.BackColor = System.Drawing.Color.White
        Me.tabSingleGlazedL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabSingleGlazedL.Controls.Add(Me.Label176)
        Me.tabSingleGlazedL.Controls.Add(Me.Label177)
        Me.tabSingleGlazedL.Controls.Add(Me.Label178)
        Me.tabSingleGlazedL.Controls.Add(Me.Label179)
        Me.tabSingleGlazedL.Controls.Add(Me.Label180)
        Me.tabSingleGlazedL.Controls.Add(Me.Label184)
        Me.tabSingleGlazedL.Controls.Add(Me.Label181)
        Me.tabSingleGlazedL.Controls.Add(Me.Ex_SingleGlazedL2)
        Me.tabSingleGlazedL.Controls.Add(Me.Ex_SingleGlazedL5)
        Me.tabSingleGlazedL.Controls.Add(Me.Ex_SingleGlazedL4)
        Me.tabSingleGlazedL.Controls.Add(Me.Ex_SingleGlazedL3)
        Me.tabSingleGlazedL.Controls.Add(Me.Ex_SingleGlazedL1)
        Me.tabSingleGlazedL.Controls.Add(Me.Ex_SingleGlazedL0)
        Me.tabSingleGlazedL.Location = New System.Drawing.Point(4, 40)
        Me.tabSingleGlazedL.Name = "tabSingleGlazedL"
        Me.tabSingleGlazedL.Size = New System.Drawing.Size(282, 331)
        Me.tabSingleGlazedL.TabIndex = 2
        Me.tabSingleGlazedL.Text = "Window - Single GlazedL"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Location = New System.Drawing.Point(48, 218)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(41, 13)
        Me.Label176.TabIndex = 191
        Me.Label176.Text = "15""  H "
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Location = New System.Drawing.Point(48, 148)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(41, 13)
        Me.Label177.TabIndex = 189
        Me.Label177.Text = "13""  H "
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Location = New System.Drawing.Point(48, 310)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(41, 13)
        Me.Label178.TabIndex = 188
        Me.Label178.Text = "22""  H "
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Location = New System.Drawing.Point(178, 129)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(41, 13)
        Me.Label179.TabIndex = 187
        Me.Label179.Text = "24""  H "
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Location = New System.Drawing.Point(178, 310)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(41, 13)
        Me.Label180.TabIndex = 186
        Me.Label180.Text = "37""  H "
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Location = New System.Drawing.Point(51, 84)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(35, 13)
        Me.Label184.TabIndex = 180
        Me.Label184.Text = "9""  H "
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.Location = New System.Drawing.Point(54, 18)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(176, 13)
        Me.Label181.TabIndex = 178
        Me.Label181.Text = "Window - Single Glazed (UNELWS)"
        '
        'tabDoubleGlazedL
        '
        Me.tabDoubleGlazedL.BackColor = System.Drawing.Color.White
        Me.tabDoubleGlazedL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabDoubleGlazedL.Controls.Add(Me.Label185)
        Me.tabDoubleGlazedL.Controls.Add(Me.Label186)
        Me.tabDoubleGlazedL.Controls.Add(Me.Label187)
        Me.tabDoubleGlazedL.Controls.Add(Me.Label188)
        Me.tabDoubleGlazedL.Controls.Add(Me.Label189)
        Me.tabDoubleGlazedL.Controls.Add(Me.Label190)
        Me.tabDoubleGlazedL.Controls.Add(Me.Label191)
        Me.tabDoubleGlazedL.Controls.Add(Me.Ex_DoubleGlazedL2)
        Me.tabDoubleGlazedL.Controls.Add(Me.Ex_DoubleGlazedL5)
        Me.tabDoubleGlazedL.Controls.Add(Me.Ex_DoubleGlazedL4)
        Me.tabDoubleGlazedL.Controls.Add(Me.Ex_DoubleGlazedL3)
        Me.tabDoubleGlazedL.Controls.Add(Me.Ex_DoubleGlazedL1)
        Me.tabDoubleGlazedL.Controls.Add(Me.Ex_DoubleGlazedL0)
        Me.tabDoubleGlazedL.Location = New System.Drawing.Point(4, 40)
        Me.tabDoubleGlazedL.Name = "tabDoubleGlazedL"
        Me.tabDoubleGlazedL.Size = New System.Drawing.Size(282, 331)
        Me.tabDoubleGlazedL.TabIndex = 3
        Me.tabDoubleGlazedL.Text = "Window - Double GlazedL"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Location = New System.Drawing.Point(48, 218)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(41, 13)
        Me.Label185.TabIndex = 204
        Me.Label185.Text = "15""  H "
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.BackColor = System.Drawing.Color.Transparent
        Me.Label186.Location = New System.Drawing.Point(48, 148)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(41, 13)
        Me.Label186.TabIndex = 202
        Me.Label186.Text = "13""  H "
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Location = New System.Drawing.Point(48, 310)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(41, 13)
        Me.Label187.TabIndex = 201
        Me.Label187.Text = "22""  H "
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Location = New System.Drawing.Point(178, 129)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(41, 13)
        Me.Label188.TabIndex = 200
        Me.Label188.Text = "24""  H "
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Location = New System.Drawing.Point(178, 310)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(41, 13)
        Me.Label189.TabIndex = 199
        Me.Label189.Text = "37""  H "
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Location = New System.Drawing.Point(51, 84)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(35, 13)
        Me.Label190.TabIndex = 193
        Me.Label190.Text = "9""  H "
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Location = New System.Drawing.Point(51, 18)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(182, 13)
        Me.Label191.TabIndex = 192
        Me.Label191.Text = "Window - Double Glazed (UNELWD)"
        '
        'Tab_Page3
        '
        Me.Tab_Page3.Controls.Add(Me.TabPage18)
        Me.Tab_Page3.Controls.Add(Me.TabPage21)
        Me.Tab_Page3.Location = New System.Drawing.Point(326, 61)
        Me.Tab_Page3.Name = "Tab_Page3"
        Me.Tab_Page3.Padding = New System.Drawing.Point(34, 3)
        Me.Tab_Page3.SelectedIndex = 0
        Me.Tab_Page3.Size = New System.Drawing.Size(290, 375)
        Me.Tab_Page3.TabIndex = 87
        Me.Tab_Page3.TabStop = False
        Me.Tab_Page3.Tag = "3"
        '
        'TabPage18
        '
        Me.TabPage18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage18.Controls.Add(Me.Label18)
        Me.TabPage18.Controls.Add(Me.Label19)
        Me.TabPage18.Controls.Add(Me.Label77)
        Me.TabPage18.Controls.Add(Me.Label170)
        Me.TabPage18.Controls.Add(Me.Ex_WhiteboardD3)
        Me.TabPage18.Controls.Add(Me.Ex_WhiteboardD2)
        Me.TabPage18.Controls.Add(Me.Ex_WhiteboardD1)
        Me.TabPage18.Controls.Add(Me.Ex_WhiteboardD0)
        Me.TabPage18.Controls.Add(Me.Label88)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(282, 349)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Framed Whiteboard"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(48, 123)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 13)
        Me.Label18.TabIndex = 173
        Me.Label18.Text = "22""  H "
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(178, 129)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 13)
        Me.Label19.TabIndex = 172
        Me.Label19.Text = "24""  H "
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Location = New System.Drawing.Point(178, 279)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(41, 13)
        Me.Label77.TabIndex = 171
        Me.Label77.Text = "37""  H "
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Location = New System.Drawing.Point(48, 279)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(41, 13)
        Me.Label170.TabIndex = 170
        Me.Label170.Text = "30""  H "
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Location = New System.Drawing.Point(60, 18)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(162, 13)
        Me.Label88.TabIndex = 85
        Me.Label88.Text = "Framed Whiteboard  (UNEUWR)"
        '
        'TabPage21
        '
        Me.TabPage21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage21.Controls.Add(Me.Label171)
        Me.TabPage21.Controls.Add(Me.Label172)
        Me.TabPage21.Controls.Add(Me.Label173)
        Me.TabPage21.Controls.Add(Me.Label174)
        Me.TabPage21.Controls.Add(Me.Label175)
        Me.TabPage21.Controls.Add(Me.Ex_WhiteboardL3)
        Me.TabPage21.Controls.Add(Me.Ex_WhiteboardL2)
        Me.TabPage21.Controls.Add(Me.Ex_WhiteboardL1)
        Me.TabPage21.Controls.Add(Me.Ex_WhiteboardL0)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(282, 349)
        Me.TabPage21.TabIndex = 2
        Me.TabPage21.Text = "Whiteboard"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Location = New System.Drawing.Point(48, 123)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(41, 13)
        Me.Label171.TabIndex = 182
        Me.Label171.Text = "22""  H "
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Location = New System.Drawing.Point(178, 129)
        Me.Label172.Name = "Label172"
    End Sub
#End Region
End Class
