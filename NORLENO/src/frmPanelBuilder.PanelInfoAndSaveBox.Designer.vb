Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.pnlAddOn.SuspendLayout()
        CType(Me.Ex_AddFrame_11 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_10 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_4 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_5 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_2 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_3 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_0 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_1 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.KPOB.SuspendLayout
        Me.Panel1.SuspendLayout
        CType(Me.Ex_AddFrame_7 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_9 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_8 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_AddFrame_6 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.Tab_Page12.SuspendLayout
        Me.TabPage6.SuspendLayout
        CType(Me.Ex_Acoustic_Power12 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_Power36 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_Power9 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_Power21 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_Power24 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_Power30 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_Power15 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage7.SuspendLayout
        CType(Me.Ex_Fabric_Power36 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_Power12 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_Power9 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_Power21 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_Power24 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_Power30 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_Power15 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage17.SuspendLayout
        CType(Me.Ex_Wood_Power3 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Wood_Power1 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage16.SuspendLayout
        CType(Me.Ex_Internationai_Power9 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Internationai_Power21 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Internationai_Power24 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Internationai_Power30 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Internationai_Power15 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage39.SuspendLayout
        CType(Me.ex_Metal_Power2 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_Power10 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_Power1 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_Power5 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_Power6 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_Power8 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_Power3 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.Tab_Page17.SuspendLayout
        Me.TabPage42.SuspendLayout
        CType(Me.ex_Metal_FS7 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_FS4 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_FS9 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_FS11 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage43.SuspendLayout
        CType(Me.ex_Metal_FSC7 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_FSC4 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_FSC9 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_FSC11 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.Tab_Page16.SuspendLayout
        Me.TabPage40.SuspendLayout
        CType(Me.ex_Metal5 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal2 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal1 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal12 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal10 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal8 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal6 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal3 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal0 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage41.SuspendLayout
        CType(Me.ex_Metal_CW2 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_CW1 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_CW5 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_CW12 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_CW10 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_CW8 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_CW6 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_CW3 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ex_Metal_CW0 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.Tab_Page14.SuspendLayout
        Me.TabPage32.SuspendLayout
        CType(Me.Ex_Fabric_FloorFlush29 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_FloorFlush20 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_FloorFlush35 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_FloorFlush41 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage33.SuspendLayout
        CType(Me.Ex_Fabric_FloorFlushCW29 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_FloorFlushCW20 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_FloorFlushCW35 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_FloorFlushCW41 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.Tab_Page13.SuspendLayout
        Me.TabPage30.SuspendLayout
        CType(Me.Ex_Acoustic_FloorFlush29 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_FloorFlush41 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_FloorFlush20 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_FloorFlush35 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage31.SuspendLayout
        CType(Me.Ex_Acoustic_FloorFlushCW29 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_FloorFlushCW20 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_FloorFlushCW35 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_FloorFlushCW41 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.Tab_Page3.SuspendLayout
        Me.TabPage18.SuspendLayout
        CType(Me.Ex_Whiteboard21 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Whiteboard12 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Whiteboard30 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Whiteboard15 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Whiteboard36 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Whiteboard24 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage1.SuspendLayout
        CType(Me.Ex_WhiteboardNO21 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_WhiteboardNO12 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_WhiteboardNO24 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_WhiteboardNO15 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_WhiteboardNO30 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_WhiteboardNO36 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.Tab_Page10.SuspendLayout
        Me.TabPage11.SuspendLayout
        CType(Me.Ex_Fabric2 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric1 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric5 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric12 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric10 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric8 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric6 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric3 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric0 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage2.SuspendLayout
        CType(Me.Ex_Fabric_CorridorWidth2 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_CorridorWidth1 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_CorridorWidth5 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_CorridorWidth12 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_CorridorWidth10 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_CorridorWidth8 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_CorridorWidth6 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_CorridorWidth3 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Fabric_CorridorWidth0 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.Tab_Page7.SuspendLayout
        Me.TabPage15.SuspendLayout
        CType(Me.Ex_Door , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PanelOptions2 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.Tab_Page1.SuspendLayout
        Me.Acoustic.SuspendLayout
        CType(Me.Ex_Acoustic4 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic2 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic1 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic12 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic10 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic8 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic6 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic3 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic0 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.ASquare.SuspendLayout
        CType(Me.Ex_Acoustic_Corridor2 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_Corridor1 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_Corridor5 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_Corridor12 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_Corridor10 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_Corridor8 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_Corridor6 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_Corridor3 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Acoustic_Corridor0 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.Tab_Page4.SuspendLayout
        Me.TabPage5.SuspendLayout
        CType(Me.Ex_Wood9 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Wood15 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Wood6 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage3.SuspendLayout
        CType(Me.Ex_WoodCorridor9 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_WoodCorridor15 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_WoodCorridor6 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.Tab_Page2.SuspendLayout
        Me.TabPage14.SuspendLayout
        CType(Me.Ex_Accessory2 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Accessory0 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Accessory3 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.Tab_Page0.SuspendLayout
        Me.TabPage21.SuspendLayout
        CType(Me.Ex_Architectural_Floor29 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Architectural_Floor20 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Architectural_Floor35 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Architectural_Floor41 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage9.SuspendLayout
        CType(Me.Ex_Arch_Floor_Corridor29 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Arch_Floor_Corridor20 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Arch_Floor_Corridor35 , System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Ex_Arch_Floor_Corridor41 , System.ComponentModel.ISupportInitialize).BeginInit
        Me.StatusBar.SuspendLayout
        Me.mnuPopupPanel.SuspendLayout
        Me.mnuPopupTile.SuspendLayout
        Me.MnuToolBar.SuspendLayout
        Me.mnuMain.SuspendLayout
        Me.mnuPopup_File.SuspendLayout
        Me.SuspendLayout
        '
        'pnlGroup
        '
        Me.pnlGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top  _
                    Or System.Windows.Forms.AnchorStyles.Left)  _
                    Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlGroup.Controls.Add(Me.TabG_16)
        Me.pnlGroup.Controls.Add(Me.TabG_9)
        Me.pnlGroup.Controls.Add(Me.TabG_4)
        Me.pnlGroup.Controls.Add(Me.TabG_15)
        Me.pnlGroup.Controls.Add(Me.TabG_14)
        Me.pnlGroup.Controls.Add(Me.TabG_13)
        Me.pnlGroup.Controls.Add(Me.TabG_11)
        Me.pnlGroup.Controls.Add(Me.TabG_2)
        Me.pnlGroup.Controls.Add(Me.TabG_1)
        Me.pnlGroup.Controls.Add(Me.TabG_6)
        Me.pnlGroup.Controls.Add(Me.fraPanelInfo)
        Me.pnlGroup.Controls.Add(Me.fraSave)
        Me.pnlGroup.Controls.Add(Me.TabG_7)
        Me.pnlGroup.Controls.Add(Me.TabG_5)
        Me.pnlGroup.Controls.Add(Me.TabG_0)
        Me.pnlGroup.Controls.Add(Me.TabG_10)
        Me.pnlGroup.Controls.Add(Me.TabG_8)
        Me.pnlGroup.Controls.Add(Me.TabG_3)
        Me.pnlGroup.Controls.Add(Me.pnlDesign)
        Me.pnlGroup.Controls.Add(Me.Label1)
        Me.pnlGroup.Controls.Add(Me.TabG_12)
        Me.pnlGroup.Controls.Add(Me.Tab_Page5)
        Me.pnlGroup.Controls.Add(Me.Tab_Page8)
        Me.pnlGroup.Controls.Add(Me.Tab_Page9)
        Me.pnlGroup.Controls.Add(Me.TabG_17)
        Me.pnlGroup.Controls.Add(Me.Tab_Page11)
        Me.pnlGroup.Controls.Add(Me.Tab_Page15)
        Me.pnlGroup.Controls.Add(Me.Tab_Page6)
        Me.pnlGroup.Controls.Add(Me.Tab_Page12)
        Me.pnlGroup.Controls.Add(Me.Tab_Page17)
        Me.pnlGroup.Controls.Add(Me.Tab_Page16)
        Me.pnlGroup.Controls.Add(Me.Tab_Page14)
        Me.pnlGroup.Controls.Add(Me.Tab_Page13)
        Me.pnlGroup.Controls.Add(Me.Tab_Page3)
        Me.pnlGroup.Controls.Add(Me.Tab_Page10)
        Me.pnlGroup.Controls.Add(Me.Tab_Page7)
        Me.pnlGroup.Controls.Add(Me.Tab_Page1)
        Me.pnlGroup.Controls.Add(Me.Tab_Page4)
        Me.pnlGroup.Controls.Add(Me.Tab_Page2)
        Me.pnlGroup.Controls.Add(Me.Tab_Page0)
        Me.pnlGroup.Location = New System.Drawing.Point(0, 50)
        Me.pnlGroup.Name = "pnlGroup"
        Me.pnlGroup.Size = New System.Drawing.Size(891, 472)
        Me.pnlGroup.TabIndex = 147
        '
        'TabG_16
        '
        Me.TabG_16.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_16.BackgroundImage = CType(resources.GetObject("TabG_16.BackgroundImage"),System.Drawing.Image)
        Me.TabG_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_16.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_16.FlatAppearance.BorderSize = 2
        Me.TabG_16.Location = New System.Drawing.Point(581, 63)
        Me.TabG_16.Name = "TabG_16"
        Me.TabG_16.Size = New System.Drawing.Size(66, 30)
        Me.TabG_16.TabIndex = 66
        Me.TabG_16.Tag = "16"
        Me.TabG_16.UseVisualStyleBackColor = true
        '
        'TabG_9
        '
        Me.TabG_9.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_9.BackgroundImage = CType(resources.GetObject("TabG_9.BackgroundImage"),System.Drawing.Image)
        Me.TabG_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_9.FlatAppearance.BorderSize = 2
        Me.TabG_9.Location = New System.Drawing.Point(383, 33)
        Me.TabG_9.Name = "TabG_9"
        Me.TabG_9.Size = New System.Drawing.Size(66, 30)
        Me.TabG_9.TabIndex = 42
        Me.TabG_9.Tag = "9"
        Me.TabG_9.UseVisualStyleBackColor = true
        '
        'TabG_4
        '
        Me.TabG_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_4.BackgroundImage = CType(resources.GetObject("TabG_4.BackgroundImage"),System.Drawing.Image)
        Me.TabG_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_4.FlatAppearance.BorderSize = 2
        Me.TabG_4.Location = New System.Drawing.Point(515, 33)
        Me.TabG_4.Name = "TabG_4"
        Me.TabG_4.Size = New System.Drawing.Size(66, 30)
        Me.TabG_4.TabIndex = 61
        Me.TabG_4.Tag = "4"
        Me.TabG_4.UseVisualStyleBackColor = true
        '
        'TabG_15
        '
        Me.TabG_15.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_15.BackgroundImage = CType(resources.GetObject("TabG_15.BackgroundImage"),System.Drawing.Image)
        Me.TabG_15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_15.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabG_15.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_15.FlatAppearance.BorderSize = 2
        Me.TabG_15.Location = New System.Drawing.Point(383, 63)
        Me.TabG_15.Name = "TabG_15"
        Me.TabG_15.Size = New System.Drawing.Size(66, 30)
        Me.TabG_15.TabIndex = 62
        Me.TabG_15.Tag = "15"
        Me.TabG_15.UseVisualStyleBackColor = true
        '
        'TabG_14
        '
        Me.TabG_14.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_14.BackgroundImage = CType(resources.GetObject("TabG_14.BackgroundImage"),System.Drawing.Image)
        Me.TabG_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_14.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_14.FlatAppearance.BorderSize = 2
        Me.TabG_14.Location = New System.Drawing.Point(581, 3)
        Me.TabG_14.Name = "TabG_14"
        Me.TabG_14.Size = New System.Drawing.Size(66, 30)
        Me.TabG_14.TabIndex = 58
        Me.TabG_14.Tag = "14"
        Me.TabG_14.UseVisualStyleBackColor = true
        '
        'TabG_13
        '
        Me.TabG_13.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_13.BackgroundImage = CType(resources.GetObject("TabG_13.BackgroundImage"),System.Drawing.Image)
        Me.TabG_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_13.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_13.FlatAppearance.BorderSize = 2
        Me.TabG_13.Location = New System.Drawing.Point(449, 3)
        Me.TabG_13.Name = "TabG_13"
        Me.TabG_13.Size = New System.Drawing.Size(66, 30)
        Me.TabG_13.TabIndex = 57
        Me.TabG_13.Tag = "13"
        Me.TabG_13.UseVisualStyleBackColor = true
        '
        'TabG_11
        '
        Me.TabG_11.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_11.BackgroundImage = CType(resources.GetObject("TabG_11.BackgroundImage"),System.Drawing.Image)
        Me.TabG_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_11.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_11.FlatAppearance.BorderSize = 2
        Me.TabG_11.Location = New System.Drawing.Point(647, 33)
        Me.TabG_11.Name = "TabG_11"
        Me.TabG_11.Size = New System.Drawing.Size(66, 30)
        Me.TabG_11.TabIndex = 45
        Me.TabG_11.Tag = "11"
        Me.TabG_11.UseVisualStyleBackColor = true
        '
        'TabG_2
        '
        Me.TabG_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_2.BackgroundImage = CType(resources.GetObject("TabG_2.BackgroundImage"),System.Drawing.Image)
        Me.TabG_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_2.FlatAppearance.BorderSize = 2
        Me.TabG_2.Location = New System.Drawing.Point(515, 63)
        Me.TabG_2.Name = "TabG_2"
        Me.TabG_2.Size = New System.Drawing.Size(66, 30)
        Me.TabG_2.TabIndex = 44
        Me.TabG_2.Tag = "2"
        Me.TabG_2.UseVisualStyleBackColor = true
        '
        'TabG_1
        '
        Me.TabG_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_1.BackgroundImage = CType(resources.GetObject("TabG_1.BackgroundImage"),System.Drawing.Image)
        Me.TabG_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_1.FlatAppearance.BorderSize = 2
        Me.TabG_1.Location = New System.Drawing.Point(383, 3)
        Me.TabG_1.Name = "TabG_1"
        Me.TabG_1.Size = New System.Drawing.Size(66, 30)
        Me.TabG_1.TabIndex = 3
        Me.TabG_1.Tag = "1"
        Me.TabG_1.UseVisualStyleBackColor = true
        '
        'TabG_6
        '
        Me.TabG_6.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_6.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_6.BackgroundImage = CType(resources.GetObject("TabG_6.BackgroundImage"),System.Drawing.Image)
        Me.TabG_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_6.FlatAppearance.BorderSize = 2
        Me.TabG_6.Location = New System.Drawing.Point(677, 247)
        Me.TabG_6.Name = "TabG_6"
        Me.TabG_6.Size = New System.Drawing.Size(35, 72)
        Me.TabG_6.TabIndex = 31
        Me.TabG_6.Tag = "6"
        Me.TabG_6.UseVisualStyleBackColor = false
        '
        'fraPanelInfo
        '
        Me.fraPanelInfo.Controls.Add(Me.lstPanelPartnumber)
        Me.fraPanelInfo.Controls.Add(Me.pnlTileProperty)
        Me.fraPanelInfo.Controls.Add(Me.Label65)
        Me.fraPanelInfo.Controls.Add(Me.txtTag2)
        Me.fraPanelInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.fraPanelInfo.Location = New System.Drawing.Point(718, 209)
        Me.fraPanelInfo.Name = "fraPanelInfo"
        Me.fraPanelInfo.Size = New System.Drawing.Size(135, 262)
        Me.fraPanelInfo.TabIndex = 30
        Me.fraPanelInfo.TabStop = false
        Me.fraPanelInfo.Text = "Panel Information"
        '
        'lstPanelPartnumber
        '
        Me.lstPanelPartnumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstPanelPartnumber.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lstPanelPartnumber.FormattingEnabled = true
        Me.lstPanelPartnumber.ItemHeight = 12
        Me.lstPanelPartnumber.Location = New System.Drawing.Point(2, 198)
        Me.lstPanelPartnumber.Name = "lstPanelPartnumber"
        Me.lstPanelPartnumber.Size = New System.Drawing.Size(130, 62)
        Me.lstPanelPartnumber.TabIndex = 6
        Me.lstPanelPartnumber.TabStop = false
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
        Me.pnlTileProperty.Location = New System.Drawing.Point(2, 52)
        Me.pnlTileProperty.Name = "pnlTileProperty"
        Me.pnlTileProperty.Size = New System.Drawing.Size(130, 144)
        Me.pnlTileProperty.TabIndex = 5
        '
        'lblPropPanelPartnum
        '
        Me.lblPropPanelPartnum.AutoSize = true
        Me.lblPropPanelPartnum.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPropPanelPartnum.Location = New System.Drawing.Point(47, 126)
        Me.lblPropPanelPartnum.Name = "lblPropPanelPartnum"
        Me.lblPropPanelPartnum.Size = New System.Drawing.Size(40, 12)
        Me.lblPropPanelPartnum.TabIndex = 16
        Me.lblPropPanelPartnum.Text = "#######"
        '
        'lblPropPanelColor
        '
        Me.lblPropPanelColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104,Byte),Integer), CType(CType(152,Byte),Integer), CType(CType(208,Byte),Integer))
        Me.lblPropPanelColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPropPanelColor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPropPanelColor.Location = New System.Drawing.Point(47, 109)
        Me.lblPropPanelColor.Name = "lblPropPanelColor"
        Me.lblPropPanelColor.Size = New System.Drawing.Size(70, 14)
        Me.lblPropPanelColor.TabIndex = 15
        Me.lblPropPanelColor.Text = "                      "
        '
        'lblPropPanelLocation
        '
        Me.lblPropPanelLocation.AutoSize = true
        Me.lblPropPanelLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPropPanelLocation.Location = New System.Drawing.Point(47, 94)
        Me.lblPropPanelLocation.Name = "lblPropPanelLocation"
        Me.lblPropPanelLocation.Size = New System.Drawing.Size(52, 12)
        Me.lblPropPanelLocation.TabIndex = 14
        Me.lblPropPanelLocation.Text = "Base frame"
        '
        'lblPropPanelWidth
        '
        Me.lblPropPanelWidth.AutoSize = true
        Me.lblPropPanelWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPropPanelWidth.ForeColor = System.Drawing.Color.Gray
        Me.lblPropPanelWidth.Location = New System.Drawing.Point(47, 79)
        Me.lblPropPanelWidth.Name = "lblPropPanelWidth"
        Me.lblPropPanelWidth.Size = New System.Drawing.Size(15, 12)
        Me.lblPropPanelWidth.TabIndex = 13
        Me.lblPropPanelWidth.Text = "xx"
        '
        'lblPropPanelHeight
        '
        Me.lblPropPanelHeight.AutoSize = true
        Me.lblPropPanelHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPropPanelHeight.Location = New System.Drawing.Point(47, 64)
        Me.lblPropPanelHeight.Name = "lblPropPanelHeight"
        Me.lblPropPanelHeight.Size = New System.Drawing.Size(15, 12)
        Me.lblPropPanelHeight.TabIndex = 12
        Me.lblPropPanelHeight.Text = "32"
        '
        'lblPropPanelLevel
        '
        Me.lblPropPanelLevel.AutoSize = true
        Me.lblPropPanelLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPropPanelLevel.Location = New System.Drawing.Point(47, 49)
        Me.lblPropPanelLevel.Name = "lblPropPanelLevel"
        Me.lblPropPanelLevel.Size = New System.Drawing.Size(10, 12)
        Me.lblPropPanelLevel.TabIndex = 11
        Me.lblPropPanelLevel.Text = "2"
        '
        'lblPropPanelSide
        '
        Me.lblPropPanelSide.AutoSize = true
        Me.lblPropPanelSide.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPropPanelSide.Location = New System.Drawing.Point(47, 34)
        Me.lblPropPanelSide.Name = "lblPropPanelSide"
        Me.lblPropPanelSide.Size = New System.Drawing.Size(37, 12)
        Me.lblPropPanelSide.TabIndex = 10
        Me.lblPropPanelSide.Text = "Outside"
        '
        'lblPropPanelType
        '
        Me.lblPropPanelType.AutoSize = true
        Me.lblPropPanelType.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPropPanelType.Location = New System.Drawing.Point(47, 19)
        Me.lblPropPanelType.Name = "lblPropPanelType"
        Me.lblPropPanelType.Size = New System.Drawing.Size(42, 12)
        Me.lblPropPanelType.TabIndex = 9
        Me.lblPropPanelType.Text = "Tackable"
        '
        'Label71
        '
        Me.Label71.AutoSize = true
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label71.Location = New System.Drawing.Point(17, 124)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(26, 12)
        Me.Label71.TabIndex = 8
        Me.Label71.Text = "PN#:"
        '
        'Label72
        '
        Me.Label72.AutoSize = true
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label72.Location = New System.Drawing.Point(13, 109)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(30, 12)
        Me.Label72.TabIndex = 7
        Me.Label72.Text = "Color:"
        '
        'Label73
        '
        Me.Label73.AutoSize = true
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label73.Location = New System.Drawing.Point(0, 94)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(43, 12)
        Me.Label73.TabIndex = 6
        Me.Label73.Text = "Location:"
        '
        'Label74
        '
        Me.Label74.AutoSize = true
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label74.Location = New System.Drawing.Point(12, 79)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(32, 12)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "Width:"
        '
        'Label70
        '
        Me.Label70.AutoSize = true
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label70.Location = New System.Drawing.Point(11, 64)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(30, 12)
        Me.Label70.TabIndex = 4
        Me.Label70.Text = "Hight:"
        '
        'Label69
        '
        Me.Label69.AutoSize = true
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label69.Location = New System.Drawing.Point(10, 49)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(31, 12)
        Me.Label69.TabIndex = 3
        Me.Label69.Text = "Level:"
        '
        'Label68
        '
        Me.Label68.AutoSize = true
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label68.Location = New System.Drawing.Point(10, 34)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(26, 12)
        Me.Label68.TabIndex = 2
        Me.Label68.Text = "Side:"
        '
        'Label67
        '
        Me.Label67.AutoSize = true
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label67.Location = New System.Drawing.Point(10, 19)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(28, 12)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "Type:"
        '
        'Label66
        '
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label66.Location = New System.Drawing.Point(-1, -1)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(131, 20)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "Element Properties"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.AutoSize = true
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label65.Location = New System.Drawing.Point(7, 13)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(49, 14)
        Me.Label65.TabIndex = 4
        Me.Label65.Text = "sif Tag 2"
        '
        'txtTag2
        '
        Me.txtTag2.BackColor = System.Drawing.Color.White
        Me.txtTag2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag2.Location = New System.Drawing.Point(2, 29)
        Me.txtTag2.MaxLength = 20
        Me.txtTag2.Name = "txtTag2"
        Me.txtTag2.Size = New System.Drawing.Size(130, 20)
        Me.txtTag2.TabIndex = 100
        '
        'fraSave
        '
        Me.fraSave.Controls.Add(Me.cboTypes)
        Me.fraSave.Controls.Add(Me.txtPanelTypeDescription)
        Me.fraSave.Controls.Add(Me.Label7)
        Me.fraSave.Controls.Add(Me.Label64)
        Me.fraSave.Controls.Add(Me.lstTypesList)
        Me.fraSave.Controls.Add(Me.btnSaveType)
        Me.fraSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.fraSave.Location = New System.Drawing.Point(718, 3)
        Me.fraSave.Name = "fraSave"
        Me.fraSave.Size = New System.Drawing.Size(135, 200)
        Me.fraSave.TabIndex = 29
        Me.fraSave.TabStop = false
        Me.fraSave.Text = "Save Panel Type"
        '
        'cboTypes
        '
        Me.cboTypes.FormattingEnabled = true
        Me.cboTypes.Location = New System.Drawing.Point(2, 27)
        Me.cboTypes.MaxLength = 20
        Me.cboTypes.Name = "cboTypes"
        Me.cboTypes.Size = New System.Drawing.Size(105, 22)
        Me.cboTypes.TabIndex = 1
        '
        'txtPanelTypeDescription
        '
        Me.txtPanelTypeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPanelTypeDescription.Location = New System.Drawing.Point(2, 61)
        Me.txtPanelTypeDescription.Name = "txtPanelTypeDescription"
        Me.txtPanelTypeDescription.Size = New System.Drawing.Size(130, 20)
        Me.txtPanelTypeDescription.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.Location = New System.Drawing.Point(6, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 14)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Panel Type Description"
        '
        'Label64
        '
        Me.Label64.AutoSize = true
        Me.Label64.Location = New System.Drawing.Point(6, 13)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(90, 14)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "Panel Type Name"
        '
        'lstTypesList
        '
        Me.lstTypesList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top  _
                    Or System.Windows.Forms.AnchorStyles.Bottom)  _
                    Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lstTypesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypesList.ContextMenuStrip = Me.mnuPopup_File
        Me.lstTypesList.FormattingEnabled = true
        Me.lstTypesList.HorizontalScrollbar = true
        Me.lstTypesList.ItemHeight = 14
        Me.lstTypesList.Location = New System.Drawing.Point(2, 83)
        Me.lstTypesList.Name = "lstTypesList"
        Me.lstTypesList.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTypesList.Size = New System.Drawing.Size(130, 114)
        Me.lstTypesList.TabIndex = 2
        Me.lstTypesList.TabStop = false
        '
        'btnSaveType
        '
        Me.btnSaveType.AutoSize = true
        Me.btnSaveType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnSaveType.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnSaveType.FlatAppearance.BorderSize = 0
        Me.btnSaveType.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.btnSaveType.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.btnSaveType.Image = CType(resources.GetObject("btnSaveType.Image"),System.Drawing.Image)
        Me.btnSaveType.Location = New System.Drawing.Point(109, 26)
        Me.btnSaveType.Name = "btnSaveType"
        Me.btnSaveType.Size = New System.Drawing.Size(22, 22)
        Me.btnSaveType.TabIndex = 0
        Me.btnSaveType.TabStop = false
        Me.btnSaveType.UseVisualStyleBackColor = true
        '
        'TabG_7
        '
        Me.TabG_7.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_7.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_7.FlatAppearance.BorderSize = 2
        Me.TabG_7.Image = CType(resources.GetObject("TabG_7.Image"),System.Drawing.Image)
        Me.TabG_7.Location = New System.Drawing.Point(678, 388)
        Me.TabG_7.Name = "TabG_7"
        Me.TabG_7.Size = New System.Drawing.Size(35, 72)
        Me.TabG_7.TabIndex = 15
        Me.TabG_7.Tag = "7"
        Me.TabG_7.UseVisualStyleBackColor = false
        Me.TabG_7.Visible = false
        '
        'TabG_5
        '
        Me.TabG_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_5.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_5.BackgroundImage = CType(resources.GetObject("TabG_5.BackgroundImage"),System.Drawing.Image)
        Me.TabG_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_5.FlatAppearance.BorderSize = 2
        Me.TabG_5.Location = New System.Drawing.Point(678, 120)
        Me.TabG_5.Name = "TabG_5"
        Me.TabG_5.Size = New System.Drawing.Size(35, 72)
        Me.TabG_5.TabIndex = 14
        Me.TabG_5.Tag = "5"
        Me.TabG_5.UseVisualStyleBackColor = false
        '
        'TabG_0
        '
        Me.TabG_0.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_0.BackgroundImage = CType(resources.GetObject("TabG_0.BackgroundImage"),System.Drawing.Image)
        Me.TabG_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_0.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_0.FlatAppearance.BorderSize = 2
        Me.TabG_0.Location = New System.Drawing.Point(449, 33)
        Me.TabG_0.Name = "TabG_0"
        Me.TabG_0.Size = New System.Drawing.Size(66, 30)
        Me.TabG_0.TabIndex = 10
        Me.TabG_0.Tag = "0"
        Me.TabG_0.UseVisualStyleBackColor = true
        '
        'TabG_10
        '
        Me.TabG_10.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_10.BackgroundImage = CType(resources.GetObject("TabG_10.BackgroundImage"),System.Drawing.Image)
        Me.TabG_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_10.FlatAppearance.BorderSize = 2
        Me.TabG_10.Location = New System.Drawing.Point(515, 3)
        Me.TabG_10.Name = "TabG_10"
        Me.TabG_10.Size = New System.Drawing.Size(66, 30)
        Me.TabG_10.TabIndex = 10
        Me.TabG_10.Tag = "10"
        Me.TabG_10.UseVisualStyleBackColor = true
        '
        'TabG_8
        '
        Me.TabG_8.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_8.BackgroundImage = CType(resources.GetObject("TabG_8.BackgroundImage"),System.Drawing.Image)
        Me.TabG_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_8.FlatAppearance.BorderSize = 2
        Me.TabG_8.Location = New System.Drawing.Point(581, 33)
        Me.TabG_8.Name = "TabG_8"
        Me.TabG_8.Size = New System.Drawing.Size(66, 30)
        Me.TabG_8.TabIndex = 5
        Me.TabG_8.Tag = "8"
        Me.TabG_8.UseVisualStyleBackColor = true
        '
        'TabG_3
        '
        Me.TabG_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabG_3.FlatAppearance.BorderSize = 2
        Me.TabG_3.Image = CType(resources.GetObject("TabG_3.Image"),System.Drawing.Image)
        Me.TabG_3.Location = New System.Drawing.Point(449, 63)
        Me.TabG_3.Name = "TabG_3"
        Me.TabG_3.Size = New System.Drawing.Size(66, 30)
        Me.TabG_3.TabIndex = 4
        Me.TabG_3.Tag = "3"
        Me.TabG_3.UseVisualStyleBackColor = true
        '
        'pnlDesign
        '
        Me.pnlDesign.BackColor = System.Drawing.Color.White
        Me.pnlDesign.Controls.Add(Me.pnlType)
        Me.pnlDesign.Controls.Add(Me.lblPanelType)
        Me.pnlDesign.Controls.Add(Me.picHeightBox)
        Me.pnlDesign.Location = New System.Drawing.Point(8, 8)
        Me.pnlDesign.Name = "pnlDesign"
        Me.pnlDesign.Size = New System.Drawing.Size(362, 450)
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
        Me.pnlType.Location = New System.Drawing.Point(35, 98)
        Me.pnlType.Name = "pnlType"
        Me.pnlType.Size = New System.Drawing.Size(325, 339)
        Me.pnlType.TabIndex = 69
        Me.pnlType.Visible = false
        '
        'InsidePanel_1
        '
        Me.InsidePanel_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.InsidePanel_1.BackgroundImage = CType(resources.GetObject("InsidePanel_1.BackgroundImage"),System.Drawing.Image)
        Me.InsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.InsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_1.Location = New System.Drawing.Point(125, 163)
        Me.InsidePanel_1.Name = "InsidePanel_1"
        Me.InsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_1.Size = New System.Drawing.Size(118, 45)
        Me.InsidePanel_1.TabIndex = 156
        Me.InsidePanel_1.Tag = "1"
        Me.InsidePanel_1.Visible = false
        '
        'OutsidePanel_2
        '
        Me.OutsidePanel_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.OutsidePanel_2.BackgroundImage = CType(resources.GetObject("OutsidePanel_2.BackgroundImage"),System.Drawing.Image)
        Me.OutsidePanel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.OutsidePanel_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_2.Location = New System.Drawing.Point(1, 59)
        Me.OutsidePanel_2.Name = "OutsidePanel_2"
        Me.OutsidePanel_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_2.Size = New System.Drawing.Size(118, 45)
        Me.OutsidePanel_2.TabIndex = 166
        Me.OutsidePanel_2.Tag = "2"
        Me.OutsidePanel_2.Visible = false
        '
        'pnlTopTrim
        '
        Me.pnlTopTrim.BackColor = System.Drawing.Color.White
        Me.pnlTopTrim.Controls.Add(Me.lblTopTrimText)
        Me.pnlTopTrim.Controls.Add(Me.lblTopTrim)
        Me.pnlTopTrim.Controls.Add(Me.picTopTrimOption)
        Me.pnlTopTrim.Location = New System.Drawing.Point(0, 0)
        Me.pnlTopTrim.Name = "pnlTopTrim"
        Me.pnlTopTrim.Size = New System.Drawing.Size(240, 16)
        Me.pnlTopTrim.TabIndex = 118
        Me.pnlTopTrim.Visible = false
        '
        'lblTopTrimText
        '
        Me.lblTopTrimText.AutoSize = true
        Me.lblTopTrimText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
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
        Me.lblTopTrim.AutoSize = true
        Me.lblTopTrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTopTrim.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblTopTrim.ForeColor = System.Drawing.Color.Black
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
        Me.picTopTrimOption.TabStop = false
        Me.picTopTrimOption.Tag = "0"
        '
        'pnlSideLabel
        '
        Me.pnlSideLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom  _
                    Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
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
        Me.Label17.AutoSize = true
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(30, 1)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 14)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Outside"
        '
        'Label57
        '
        Me.Label57.AutoSize = true
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(168, 1)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(35, 14)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "Inside"
        '
        'lblDoorSwing
        '
        Me.lblDoorSwing.AutoSize = true
        Me.lblDoorSwing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDoorSwing.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblDoorSwing.ForeColor = System.Drawing.Color.DarkRed
        Me.lblDoorSwing.Location = New System.Drawing.Point(114, 1)
        Me.lblDoorSwing.Name = "lblDoorSwing"
        Me.lblDoorSwing.Size = New System.Drawing.Size(14, 14)
        Me.lblDoorSwing.TabIndex = 170
        Me.lblDoorSwing.Text = "L"
        Me.lblDoorSwing.Visible = false
        '
        'pnlLablel0
        '
        Me.pnlLablel0.Controls.Add(Me.outsidePic_0)
        Me.pnlLablel0.Controls.Add(Me.lblPanelPartnumber0)
        Me.pnlLablel0.Location = New System.Drawing.Point(245, 257)
        Me.pnlLablel0.Name = "pnlLablel0"
        Me.pnlLablel0.Size = New System.Drawing.Size(80, 16)
        Me.pnlLablel0.TabIndex = 104
        Me.pnlLablel0.Tag = "0"
        Me.pnlLablel0.Visible = false
        '
        'outsidePic_0
        '
        Me.outsidePic_0.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_0.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
