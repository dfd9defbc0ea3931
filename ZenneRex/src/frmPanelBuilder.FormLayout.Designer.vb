Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
     
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.TabPage7.Controls.Add(Me.Label136)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(285, 349)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "MKEGDCW"
        Me.TabPage7.ToolTipText = "Symmetric Double Architectural Glazed Elements - Corridor Width (MKEGDCW)"
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Location = New System.Drawing.Point(19, 7)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(245, 31)
        Me.Label142.TabIndex = 91
        Me.Label142.Text = "Symmetric Double Architectural Glazed Elements -               Corridor Width (MKEGDCW)" & _
            ""
        '
        'Ex_ArchDoubleGlazedCorridor15
        '
        Me.Ex_ArchDoubleGlazedCorridor15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchDoubleGlazedCorridor15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchDoubleGlazedCorridor15.Image = CType(resources.GetObject("Ex_ArchDoubleGlazedCorridor15.Image"), System.Drawing.Image)
        Me.Ex_ArchDoubleGlazedCorridor15.Location = New System.Drawing.Point(18, 50)
        Me.Ex_ArchDoubleGlazedCorridor15.Name = "Ex_ArchDoubleGlazedCorridor15"
        Me.Ex_ArchDoubleGlazedCorridor15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_ArchDoubleGlazedCorridor15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchDoubleGlazedCorridor15.TabIndex = 84
        Me.Ex_ArchDoubleGlazedCorridor15.TabStop = False
        Me.Ex_ArchDoubleGlazedCorridor15.Tag = "3"
        '
        'Ex_ArchDoubleGlazedCorridor24
        '
        Me.Ex_ArchDoubleGlazedCorridor24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchDoubleGlazedCorridor24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchDoubleGlazedCorridor24.Image = CType(resources.GetObject("Ex_ArchDoubleGlazedCorridor24.Image"), System.Drawing.Image)
        Me.Ex_ArchDoubleGlazedCorridor24.Location = New System.Drawing.Point(18, 119)
        Me.Ex_ArchDoubleGlazedCorridor24.Name = "Ex_ArchDoubleGlazedCorridor24"
        Me.Ex_ArchDoubleGlazedCorridor24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_ArchDoubleGlazedCorridor24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchDoubleGlazedCorridor24.TabIndex = 86
        Me.Ex_ArchDoubleGlazedCorridor24.TabStop = False
        Me.Ex_ArchDoubleGlazedCorridor24.Tag = "6"
        '
        'Ex_ArchDoubleGlazedCorridor30
        '
        Me.Ex_ArchDoubleGlazedCorridor30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchDoubleGlazedCorridor30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchDoubleGlazedCorridor30.Image = CType(resources.GetObject("Ex_ArchDoubleGlazedCorridor30.Image"), System.Drawing.Image)
        Me.Ex_ArchDoubleGlazedCorridor30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_ArchDoubleGlazedCorridor30.Name = "Ex_ArchDoubleGlazedCorridor30"
        Me.Ex_ArchDoubleGlazedCorridor30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_ArchDoubleGlazedCorridor30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchDoubleGlazedCorridor30.TabIndex = 88
        Me.Ex_ArchDoubleGlazedCorridor30.TabStop = False
        Me.Ex_ArchDoubleGlazedCorridor30.Tag = "8"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Location = New System.Drawing.Point(52, 95)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(47, 13)
        Me.Label141.TabIndex = 85
        Me.Label141.Text = "38cm  H"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Location = New System.Drawing.Point(52, 311)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(47, 13)
        Me.Label103.TabIndex = 89
        Me.Label103.Text = "76cm  H"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Location = New System.Drawing.Point(52, 195)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(47, 13)
        Me.Label136.TabIndex = 87
        Me.Label136.Text = "61cm  H"
        '
        'frmPanelBuilder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(858, 510)
        Me.Controls.Add(Me.pnlGroup)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.MnuToolBar)
        Me.Controls.Add(Me.mnuMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPanelBuilder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Leverage Euro PanelBuilder"
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.mnuPopupTile.ResumeLayout(False)
        Me.MnuToolBar.ResumeLayout(False)
        Me.MnuToolBar.PerformLayout()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.mnuPopupPanel.ResumeLayout(False)
        Me.KPO.ResumeLayout(False)
        Me.KPO.PerformLayout()
        Me.pnlAddOn.ResumeLayout(False)
        Me.pnlAddOn.PerformLayout()
        CType(Me.Ex_AddFrame_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGroup.ResumeLayout(False)
        Me.pnlProperty.ResumeLayout(False)
        Me.pnlProperty.PerformLayout()
        Me.tlbPanelType.ResumeLayout(False)
        Me.tlbPanelType.PerformLayout()
        Me.pnlDesign.ResumeLayout(False)
        Me.pnlType.ResumeLayout(False)
        Me.pnlTopTrim.ResumeLayout(False)
        Me.pnlTopTrim.PerformLayout()
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSideLabel.ResumeLayout(False)
        Me.pnlSideLabel.PerformLayout()
        Me.pnlLablel0.ResumeLayout(False)
        Me.pnlLablel0.PerformLayout()
        CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLablel1.ResumeLayout(False)
        Me.pnlLablel1.PerformLayout()
        CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutsidePanel_0.ResumeLayout(False)
        Me.pnlLablel2.ResumeLayout(False)
        Me.pnlLablel2.PerformLayout()
        CType(Me.outsidePic_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLablel3.ResumeLayout(False)
        Me.pnlLablel3.PerformLayout()
        CType(Me.outsidePic_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InsidePanel_0.ResumeLayout(False)
        Me.picHeightBox.ResumeLayout(False)
        Me.picHeightBox.PerformLayout()
        Me.Tab_Page4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Tab_Page3.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Tab_Page11.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        Me.TabPage24.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.Tab_Page2.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.Tab_Page9.ResumeLayout(False)
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage26.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page13.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.Tab_Page7.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        CType(Me.Ex_Door, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelOptions2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page8.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        CType(Me.Ex_ArchGlazed24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchGlazed15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchGlazed30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage23.PerformLayout()
        CType(Me.Ex_ArchGlazedSymmetric30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchGlazedSymmetric24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchGlazedSymmetric15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage27.ResumeLayout(False)
        Me.TabPage27.PerformLayout()
        CType(Me.Ex_ArchGlazedCorridor15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchGlazedCorridor30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchGlazedCorridor24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page6.ResumeLayout(False)
        Me.Tab_Page5.ResumeLayout(False)
        Me.tbstandard.ResumeLayout(False)
        Me.tbstandard.PerformLayout()
        CType(Me.Ex_Standard4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Standard3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Standard0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Standard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Standard2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelOptions1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbSemi_Seg.ResumeLayout(False)
        Me.tbSemi_Seg.PerformLayout()
        CType(Me.Paneloptions3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Semi_Segmented3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbSegmented.ResumeLayout(False)
        Me.tbSegmented.PerformLayout()
        CType(Me.Ex_Segmented4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Paneloptions0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Segmented2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Segmented3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Segmented0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Segmented1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page1.ResumeLayout(False)
        Me.Acoustic.ResumeLayout(False)
        Me.Acoustic.PerformLayout()
        Me.ASquare.ResumeLayout(False)
        Me.ASquare.PerformLayout()
        Me.Tab_Page10.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Tab_Page12.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        CType(Me.Ex_DoubleArchGlazed15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleArchGlazed30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleArchGlazed24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.Ex_DoubleArchGlazedSymmetric15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleArchGlazedSymmetric30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleArchGlazedSymmetric24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.Ex_ArchDoubleGlazedCorridor15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchDoubleGlazedCorridor24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchDoubleGlazedCorridor30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
