Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Label57
        '
        Label57.Location = New System.Drawing.Point(315, 207)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(38, 13)
        Label57.TabIndex = 61
        Label57.Text = "45""  H"
        '
        'Ex_Tackable6
        '
        Ex_Tackable6.Image = CType(resources.GetObject("Ex_Tackable6.Image"), System.Drawing.Image)
        Ex_Tackable6.Location = New System.Drawing.Point(277, 70)
        Ex_Tackable6.Name = "Ex_Tackable6"
        Ex_Tackable6.Size = New System.Drawing.Size(115, 135)
        Ex_Tackable6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_Tackable6.TabIndex = 60
        Ex_Tackable6.TabStop = False
        Ex_Tackable6.Tag = "7"
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.BackColor = System.Drawing.Color.Transparent
        Label58.Location = New System.Drawing.Point(184, 311)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(38, 13)
        Label58.TabIndex = 59
        Label58.Text = "36""  H"
        '
        'Ex_Tackable5
        '
        Ex_Tackable5.Image = CType(resources.GetObject("Ex_Tackable5.Image"), System.Drawing.Image)
        Ex_Tackable5.Location = New System.Drawing.Point(146, 201)
        Ex_Tackable5.Name = "Ex_Tackable5"
        Ex_Tackable5.Size = New System.Drawing.Size(115, 108)
        Ex_Tackable5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_Tackable5.TabIndex = 58
        Ex_Tackable5.TabStop = False
        Ex_Tackable5.Tag = "6"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.BackColor = System.Drawing.Color.Transparent
        Label59.Location = New System.Drawing.Point(184, 160)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(38, 13)
        Label59.TabIndex = 57
        Label59.Text = "30""  H"
        '
        'Ex_Tackable4
        '
        Ex_Tackable4.Image = CType(resources.GetObject("Ex_Tackable4.Image"), System.Drawing.Image)
        Ex_Tackable4.Location = New System.Drawing.Point(146, 70)
        Ex_Tackable4.Name = "Ex_Tackable4"
        Ex_Tackable4.Size = New System.Drawing.Size(115, 90)
        Ex_Tackable4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_Tackable4.TabIndex = 56
        Ex_Tackable4.TabStop = False
        Ex_Tackable4.Tag = "4"
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.BackColor = System.Drawing.Color.Transparent
        Label60.Location = New System.Drawing.Point(53, 311)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(38, 13)
        Label60.TabIndex = 55
        Label60.Text = "24""  H"
        '
        'Ex_Tackable3
        '
        Ex_Tackable3.Image = CType(resources.GetObject("Ex_Tackable3.Image"), System.Drawing.Image)
        Ex_Tackable3.Location = New System.Drawing.Point(15, 237)
        Ex_Tackable3.Name = "Ex_Tackable3"
        Ex_Tackable3.Size = New System.Drawing.Size(115, 72)
        Ex_Tackable3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_Tackable3.TabIndex = 54
        Ex_Tackable3.TabStop = False
        Ex_Tackable3.Tag = "2"
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.BackColor = System.Drawing.Color.Transparent
        Label61.Location = New System.Drawing.Point(53, 188)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(38, 13)
        Label61.TabIndex = 53
        Label61.Text = "15""  H"
        '
        'Ex_Tackable2
        '
        Ex_Tackable2.Image = CType(resources.GetObject("Ex_Tackable2.Image"), System.Drawing.Image)
        Ex_Tackable2.Location = New System.Drawing.Point(15, 140)
        Ex_Tackable2.Name = "Ex_Tackable2"
        Ex_Tackable2.Size = New System.Drawing.Size(115, 45)
        Ex_Tackable2.TabIndex = 52
        Ex_Tackable2.TabStop = False
        Ex_Tackable2.Tag = "1"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.BackColor = System.Drawing.Color.Transparent
        Label62.Location = New System.Drawing.Point(55, 90)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(35, 13)
        Label62.TabIndex = 51
        Label62.Text = "6""  H "
        '
        'Ex_Tackable1
        '
        Ex_Tackable1.Image = CType(resources.GetObject("Ex_Tackable1.Image"), System.Drawing.Image)
        Ex_Tackable1.Location = New System.Drawing.Point(15, 70)
        Ex_Tackable1.Name = "Ex_Tackable1"
        Ex_Tackable1.Size = New System.Drawing.Size(115, 18)
        Ex_Tackable1.TabIndex = 50
        Ex_Tackable1.TabStop = False
        Ex_Tackable1.Tag = "0"
        '
        'TabPage26
        '
        TabPage26.AutoScroll = True
        TabPage26.AutoScrollMargin = New System.Drawing.Size(17, 0)
        TabPage26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage26.Controls.Add(Label150)
        TabPage26.Controls.Add(Label63)
        TabPage26.Controls.Add(Ex_Tackable12)
        TabPage26.Controls.Add(Label126)
        TabPage26.Controls.Add(Label75)
        TabPage26.Controls.Add(Ex_Tackable11)
        TabPage26.Controls.Add(Label125)
        TabPage26.Controls.Add(Label76)
        TabPage26.Controls.Add(PictureBox3)
        TabPage26.Controls.Add(Ex_Tackable10)
        TabPage26.Controls.Add(Label77)
        TabPage26.Controls.Add(Ex_Tackable9)
        TabPage26.Controls.Add(Label78)
        TabPage26.Controls.Add(Ex_Tackable8)
        TabPage26.Controls.Add(Label79)
        TabPage26.Controls.Add(Ex_Tackable7)
        TabPage26.Location = New System.Drawing.Point(4, 22)
        TabPage26.Name = "TabPage26"
        TabPage26.Size = New System.Drawing.Size(284, 346)
        TabPage26.TabIndex = 1
        TabPage26.Text = "Tackable Square Profile"
        TabPage26.ToolTipText = "Tackable Element - Square Profile"
        TabPage26.UseVisualStyleBackColor = True
        '
        'Label150
        '
        Label150.AutoSize = True
        Label150.Location = New System.Drawing.Point(39, 30)
        Label150.Name = "Label150"
        Label150.Size = New System.Drawing.Size(205, 13)
        Label150.TabIndex = 75
        Label150.Text = "Tackable Element - Square Profile (PTAS)"
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.BackColor = System.Drawing.Color.Transparent
        Label63.Location = New System.Drawing.Point(315, 207)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(38, 13)
        Label63.TabIndex = 73
        Label63.Text = "45""  H"
        '
        'Ex_Tackable12
        '
        Ex_Tackable12.Image = CType(resources.GetObject("Ex_Tackable12.Image"), System.Drawing.Image)
        Ex_Tackable12.Location = New System.Drawing.Point(277, 70)
        Ex_Tackable12.Name = "Ex_Tackable12"
        Ex_Tackable12.Size = New System.Drawing.Size(115, 135)
        Ex_Tackable12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_Tackable12.TabIndex = 72
        Ex_Tackable12.TabStop = False
        Ex_Tackable12.Tag = "7"
        '
        'Label126
        '
        Label126.AutoSize = True
        Label126.BackColor = System.Drawing.Color.Transparent
        Label126.Location = New System.Drawing.Point(-26, -205)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(38, 13)
        Label126.TabIndex = 71
        Label126.Text = "36""  H"
        '
        'Label75
        '
        Label75.AutoSize = True
        Label75.BackColor = System.Drawing.Color.Transparent
        Label75.Location = New System.Drawing.Point(184, 311)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(38, 13)
        Label75.TabIndex = 71
        Label75.Text = "36""  H"
        '
        'Ex_Tackable11
        '
        Ex_Tackable11.Image = CType(resources.GetObject("Ex_Tackable11.Image"), System.Drawing.Image)
        Ex_Tackable11.Location = New System.Drawing.Point(146, 201)
        Ex_Tackable11.Name = "Ex_Tackable11"
        Ex_Tackable11.Size = New System.Drawing.Size(115, 108)
        Ex_Tackable11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_Tackable11.TabIndex = 70
        Ex_Tackable11.TabStop = False
        Ex_Tackable11.Tag = "6"
        '
        'Label125
        '
        Label125.AutoSize = True
        Label125.BackColor = System.Drawing.Color.Transparent
        Label125.Location = New System.Drawing.Point(-26, -408)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(38, 13)
        Label125.TabIndex = 69
        Label125.Text = "30""  H"
        '
        'Label76
        '
        Label76.AutoSize = True
        Label76.BackColor = System.Drawing.Color.Transparent
        Label76.Location = New System.Drawing.Point(184, 160)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(38, 13)
        Label76.TabIndex = 69
        Label76.Text = "30""  H"
        '
        'PictureBox3
        '
        PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        PictureBox3.Location = New System.Drawing.Point(-67, -501)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New System.Drawing.Size(115, 90)
        PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        PictureBox3.TabIndex = 68
        PictureBox3.TabStop = False
        PictureBox3.Tag = "4"
        '
        'Ex_Tackable10
        '
        Ex_Tackable10.Image = CType(resources.GetObject("Ex_Tackable10.Image"), System.Drawing.Image)
        Ex_Tackable10.Location = New System.Drawing.Point(146, 70)
        Ex_Tackable10.Name = "Ex_Tackable10"
        Ex_Tackable10.Size = New System.Drawing.Size(115, 90)
        Ex_Tackable10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_Tackable10.TabIndex = 68
        Ex_Tackable10.TabStop = False
        Ex_Tackable10.Tag = "4"
        '
        'Label77
        '
        Label77.AutoSize = True
        Label77.BackColor = System.Drawing.Color.Transparent
        Label77.Location = New System.Drawing.Point(53, 311)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(38, 13)
        Label77.TabIndex = 67
        Label77.Text = "24""  H"
        '
        'Ex_Tackable9
        '
        Ex_Tackable9.Image = CType(resources.GetObject("Ex_Tackable9.Image"), System.Drawing.Image)
        Ex_Tackable9.Location = New System.Drawing.Point(15, 237)
        Ex_Tackable9.Name = "Ex_Tackable9"
        Ex_Tackable9.Size = New System.Drawing.Size(115, 72)
        Ex_Tackable9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_Tackable9.TabIndex = 66
        Ex_Tackable9.TabStop = False
        Ex_Tackable9.Tag = "2"
        '
        'Label78
        '
        Label78.AutoSize = True
        Label78.BackColor = System.Drawing.Color.Transparent
        Label78.Location = New System.Drawing.Point(53, 188)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(38, 13)
        Label78.TabIndex = 65
        Label78.Text = "15""  H"
        '
        'Ex_Tackable8
        '
        Ex_Tackable8.Image = CType(resources.GetObject("Ex_Tackable8.Image"), System.Drawing.Image)
        Ex_Tackable8.Location = New System.Drawing.Point(15, 140)
        Ex_Tackable8.Name = "Ex_Tackable8"
        Ex_Tackable8.Size = New System.Drawing.Size(115, 45)
        Ex_Tackable8.TabIndex = 64
        Ex_Tackable8.TabStop = False
        Ex_Tackable8.Tag = "1"
        '
        'Label79
        '
        Label79.AutoSize = True
        Label79.BackColor = System.Drawing.Color.Transparent
        Label79.Location = New System.Drawing.Point(55, 90)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(35, 13)
        Label79.TabIndex = 63
        Label79.Text = "6""  H "
        '
        'Ex_Tackable7
        '
        Ex_Tackable7.Image = CType(resources.GetObject("Ex_Tackable7.Image"), System.Drawing.Image)
        Ex_Tackable7.Location = New System.Drawing.Point(15, 70)
        Ex_Tackable7.Name = "Ex_Tackable7"
        Ex_Tackable7.Size = New System.Drawing.Size(115, 18)
        Ex_Tackable7.TabIndex = 62
        Ex_Tackable7.TabStop = False
        Ex_Tackable7.Tag = "0"
        '
        'Tab_Page10
        '
        Tab_Page10.Controls.Add(TabPage11)
        Tab_Page10.Controls.Add(TabPage2)
        Tab_Page10.Location = New System.Drawing.Point(383, 65)
        Tab_Page10.Name = "Tab_Page10"
        Tab_Page10.Padding = New System.Drawing.Point(10, 3)
        Tab_Page10.SelectedIndex = 0
        Tab_Page10.Size = New System.Drawing.Size(292, 372)
        Tab_Page10.TabIndex = 50
        Tab_Page10.TabStop = False
        Tab_Page10.Tag = "10"
        '
        'TabPage11
        '
        TabPage11.AutoScroll = True
        TabPage11.AutoScrollMargin = New System.Drawing.Size(17, 0)
        TabPage11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage11.Controls.Add(Label129)
        TabPage11.Controls.Add(Label3)
        TabPage11.Controls.Add(Ex_Acoustic_SquarePro0)
        TabPage11.Controls.Add(Label36)
        TabPage11.Controls.Add(Ex_Acoustic_SquarePro7)
        TabPage11.Controls.Add(Ex_Acoustic_SquarePro1)
        TabPage11.Controls.Add(Label31)
        TabPage11.Controls.Add(Label35)
        TabPage11.Controls.Add(Ex_Acoustic_SquarePro2)
        TabPage11.Controls.Add(Ex_Acoustic_SquarePro6)
        TabPage11.Controls.Add(Label34)
        TabPage11.Controls.Add(Ex_Acoustic_SquarePro4)
        TabPage11.Controls.Add(Label32)
        TabPage11.Location = New System.Drawing.Point(4, 22)
        TabPage11.Name = "TabPage11"
        TabPage11.Size = New System.Drawing.Size(284, 346)
        TabPage11.TabIndex = 1
        TabPage11.Text = "Acoustic Square Profile"
        TabPage11.UseVisualStyleBackColor = True
        '
        'Label129
        '
        Label129.AutoSize = True
        Label129.Location = New System.Drawing.Point(41, 30)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(201, 13)
        Label129.TabIndex = 50
        Label129.Text = "Acoustic Element - Square Profile (PAAS)"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Location = New System.Drawing.Point(315, 207)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(38, 13)
        Label3.TabIndex = 48
        Label3.Text = "45""  H"
        '
        'Ex_Acoustic_SquarePro0
        '
        Ex_Acoustic_SquarePro0.Image = CType(resources.GetObject("Ex_Acoustic_SquarePro0.Image"), System.Drawing.Image)
        Ex_Acoustic_SquarePro0.Location = New System.Drawing.Point(14, 70)
        Ex_Acoustic_SquarePro0.Name = "Ex_Acoustic_SquarePro0"
        Ex_Acoustic_SquarePro0.Size = New System.Drawing.Size(115, 18)
        Ex_Acoustic_SquarePro0.TabIndex = 35
        Ex_Acoustic_SquarePro0.TabStop = False
        Ex_Acoustic_SquarePro0.Tag = "0"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.BackColor = System.Drawing.Color.Transparent
        Label36.Location = New System.Drawing.Point(55, 90)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(32, 13)
        Label36.TabIndex = 36
        Label36.Text = "6""  H"
        '
        'Ex_Acoustic_SquarePro7
        '
        Ex_Acoustic_SquarePro7.Image = CType(resources.GetObject("Ex_Acoustic_SquarePro7.Image"), System.Drawing.Image)
        Ex_Acoustic_SquarePro7.Location = New System.Drawing.Point(277, 70)
        Ex_Acoustic_SquarePro7.Name = "Ex_Acoustic_SquarePro7"
        Ex_Acoustic_SquarePro7.Size = New System.Drawing.Size(115, 135)
        Ex_Acoustic_SquarePro7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_Acoustic_SquarePro7.TabIndex = 47
        Ex_Acoustic_SquarePro7.TabStop = False
        Ex_Acoustic_SquarePro7.Tag = "7"
        '
        'Ex_Acoustic_SquarePro1
        '
        Ex_Acoustic_SquarePro1.Image = CType(resources.GetObject("Ex_Acoustic_SquarePro1.Image"), System.Drawing.Image)
        Ex_Acoustic_SquarePro1.Location = New System.Drawing.Point(14, 140)
        Ex_Acoustic_SquarePro1.Name = "Ex_Acoustic_SquarePro1"
        Ex_Acoustic_SquarePro1.Size = New System.Drawing.Size(115, 45)
        Ex_Acoustic_SquarePro1.TabIndex = 37
        Ex_Acoustic_SquarePro1.TabStop = False
        Ex_Acoustic_SquarePro1.Tag = "1"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.BackColor = System.Drawing.Color.Transparent
        Label31.Location = New System.Drawing.Point(184, 311)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(38, 13)
        Label31.TabIndex = 46
        Label31.Text = "36""  H"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.BackColor = System.Drawing.Color.Transparent
        Label35.Location = New System.Drawing.Point(55, 188)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(38, 13)
        Label35.TabIndex = 38
        Label35.Text = "15""  H"
        '
        'Ex_Acoustic_SquarePro2
        '
        Ex_Acoustic_SquarePro2.Image = CType(resources.GetObject("Ex_Acoustic_SquarePro2.Image"), System.Drawing.Image)
        Ex_Acoustic_SquarePro2.Location = New System.Drawing.Point(14, 237)
        Ex_Acoustic_SquarePro2.Name = "Ex_Acoustic_SquarePro2"
        Ex_Acoustic_SquarePro2.Size = New System.Drawing.Size(115, 72)
        Ex_Acoustic_SquarePro2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_Acoustic_SquarePro2.TabIndex = 39
        Ex_Acoustic_SquarePro2.TabStop = False
        Ex_Acoustic_SquarePro2.Tag = "2"
        '
        'Ex_Acoustic_SquarePro6
        '
        Ex_Acoustic_SquarePro6.Image = CType(resources.GetObject("Ex_Acoustic_SquarePro6.Image"), System.Drawing.Image)
        Ex_Acoustic_SquarePro6.Location = New System.Drawing.Point(146, 201)
        Ex_Acoustic_SquarePro6.Name = "Ex_Acoustic_SquarePro6"
        Ex_Acoustic_SquarePro6.Size = New System.Drawing.Size(115, 108)
        Ex_Acoustic_SquarePro6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_Acoustic_SquarePro6.TabIndex = 45
        Ex_Acoustic_SquarePro6.TabStop = False
        Ex_Acoustic_SquarePro6.Tag = "6"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.BackColor = System.Drawing.Color.Transparent
        Label34.Location = New System.Drawing.Point(55, 311)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(38, 13)
        Label34.TabIndex = 40
        Label34.Text = "24""  H"
        '
        'Ex_Acoustic_SquarePro4
        '
        Ex_Acoustic_SquarePro4.Image = CType(resources.GetObject("Ex_Acoustic_SquarePro4.Image"), System.Drawing.Image)
        Ex_Acoustic_SquarePro4.Location = New System.Drawing.Point(146, 70)
        Ex_Acoustic_SquarePro4.Name = "Ex_Acoustic_SquarePro4"
        Ex_Acoustic_SquarePro4.Size = New System.Drawing.Size(115, 90)
        Ex_Acoustic_SquarePro4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_Acoustic_SquarePro4.TabIndex = 43
        Ex_Acoustic_SquarePro4.TabStop = False
        Ex_Acoustic_SquarePro4.Tag = "4"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.BackColor = System.Drawing.Color.Transparent
        Label32.Location = New System.Drawing.Point(184, 160)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(38, 13)
        Label32.TabIndex = 44
        Label32.Text = "30""  H"
        '
        'TabPage2
        '
        TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage2.Controls.Add(Label128)
        TabPage2.Controls.Add(Label109)
        TabPage2.Controls.Add(Ex_AcousticBase_SquarePro5)
        TabPage2.Controls.Add(Label110)
        TabPage2.Controls.Add(Ex_AcousticBase_SquarePro3)
        TabPage2.Location = New System.Drawing.Point(4, 22)
        TabPage2.Name = "TabPage2"
        TabPage2.Size = New System.Drawing.Size(284, 346)
        TabPage2.TabIndex = 2
        TabPage2.Text = "Acoustic Base Square Profile"
        TabPage2.UseVisualStyleBackColor = True
        '
        'Label128
        '
        Label128.AutoSize = True
        Label128.Location = New System.Drawing.Point(24, 30)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(235, 13)
        Label128.TabIndex = 42
        Label128.Text = "Acoustic Base Element - Square Profile (PAASB)"
        '
        'Label109
        '
        Label109.AutoSize = True
        Label109.BackColor = System.Drawing.Color.Transparent
        Label109.Location = New System.Drawing.Point(53, 301)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(38, 13)
        Label109.TabIndex = 40
        Label109.Tag = "5"
        Label109.Text = "32""  H"
        '
        'Ex_AcousticBase_SquarePro5
        '
        Ex_AcousticBase_SquarePro5.Image = CType(resources.GetObject("Ex_AcousticBase_SquarePro5.Image"), System.Drawing.Image)
        Ex_AcousticBase_SquarePro5.Location = New System.Drawing.Point(15, 201)
        Ex_AcousticBase_SquarePro5.Name = "Ex_AcousticBase_SquarePro5"
        Ex_AcousticBase_SquarePro5.Size = New System.Drawing.Size(115, 96)
        Ex_AcousticBase_SquarePro5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_AcousticBase_SquarePro5.TabIndex = 39
        Ex_AcousticBase_SquarePro5.TabStop = False
        Ex_AcousticBase_SquarePro5.Tag = "5"
        '
        'Label110
        '
        Label110.AutoSize = True
        Label110.BackColor = System.Drawing.Color.Transparent
        Label110.Location = New System.Drawing.Point(53, 151)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(38, 13)
        Label110.TabIndex = 38
        Label110.Text = "26""  H"
        '
        'Ex_AcousticBase_SquarePro3
        '
        Ex_AcousticBase_SquarePro3.Image = CType(resources.GetObject("Ex_AcousticBase_SquarePro3.Image"), System.Drawing.Image)
        Ex_AcousticBase_SquarePro3.Location = New System.Drawing.Point(15, 70)
        Ex_AcousticBase_SquarePro3.Name = "Ex_AcousticBase_SquarePro3"
        Ex_AcousticBase_SquarePro3.Size = New System.Drawing.Size(115, 78)
        Ex_AcousticBase_SquarePro3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_AcousticBase_SquarePro3.TabIndex = 37
        Ex_AcousticBase_SquarePro3.TabStop = False
        Ex_AcousticBase_SquarePro3.Tag = "3"
        '
        'Tab_Page7
        '
        Tab_Page7.Controls.Add(TabPage15)
        Tab_Page7.Location = New System.Drawing.Point(383, 65)
        Tab_Page7.Name = "Tab_Page7"
        Tab_Page7.Padding = New System.Drawing.Point(116, 3)
        Tab_Page7.SelectedIndex = 0
        Tab_Page7.Size = New System.Drawing.Size(292, 372)
        Tab_Page7.TabIndex = 39
        Tab_Page7.TabStop = False
        Tab_Page7.Tag = "7"
        '
        'TabPage15
        '
        TabPage15.BackColor = System.Drawing.Color.White
        TabPage15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TabPage15.Controls.Add(Label14)
        TabPage15.Controls.Add(Ex_Door)
        TabPage15.Controls.Add(PanelOptions2)
        TabPage15.Location = New System.Drawing.Point(4, 22)
        TabPage15.Name = "TabPage15"
        TabPage15.Padding = New System.Windows.Forms.Padding(3)
        TabPage15.Size = New System.Drawing.Size(284, 346)
        TabPage15.TabIndex = 0
        TabPage15.Text = "Door Panel"
        '
        'Label14
        '
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Cursor = System.Windows.Forms.Cursors.Default
        Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Label14.Location = New System.Drawing.Point(114, 234)
        Label14.Name = "Label14"
        Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label14.Size = New System.Drawing.Size(55, 29)
        Label14.TabIndex = 66
        Label14.Text = "81"" H"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_Door
        '
        Ex_Door.Image = CType(resources.GetObject("Ex_Door.Image"), System.Drawing.Image)
        Ex_Door.Location = New System.Drawing.Point(113, 83)
        Ex_Door.Name = "Ex_Door"
        Ex_Door.Size = New System.Drawing.Size(56, 150)
        Ex_Door.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_Door.TabIndex = 65
        Ex_Door.TabStop = False
        Ex_Door.Tag = ""
        '
        'PanelOptions2
        '
        PanelOptions2.Image = CType(resources.GetObject("PanelOptions2.Image"), System.Drawing.Image)
        PanelOptions2.Location = New System.Drawing.Point(266, 0)
        PanelOptions2.Name = "PanelOptions2"
        PanelOptions2.Size = New System.Drawing.Size(17, 16)
        PanelOptions2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        PanelOptions2.TabIndex = 57
        PanelOptions2.TabStop = False
        PanelOptions2.Tag = "2"
        '
        'Tab_Page5
        '
        Tab_Page5.Controls.Add(tbPower)
        Tab_Page5.Controls.Add(tbModular)
        Tab_Page5.Controls.Add(tbSuper)
        Tab_Page5.Location = New System.Drawing.Point(383, 65)
        Tab_Page5.Name = "Tab_Page5"
        Tab_Page5.Padding = New System.Drawing.Point(11, 3)
        Tab_Page5.SelectedIndex = 0
        Tab_Page5.Size = New System.Drawing.Size(292, 372)
        Tab_Page5.TabIndex = 32
        Tab_Page5.TabStop = False
        Tab_Page5.Tag = "5"
        '
        'tbPower
        '
        tbPower.BackColor = System.Drawing.Color.White
        tbPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tbPower.Controls.Add(Label108)
        tbPower.Controls.Add(Label95)
        tbPower.Controls.Add(Ex_BaseFrame_P_3)
        tbPower.Controls.Add(Ex_BaseFrame_P_4)
        tbPower.Controls.Add(Ex_BaseFrame_P_5)
        tbPower.Controls.Add(Ex_BaseFrame_P_6)
        tbPower.Controls.Add(Ex_BaseFrame_P_0)
        tbPower.Controls.Add(Ex_BaseFrame_P_1)
        tbPower.Controls.Add(Ex_BaseFrame_P_2)
        tbPower.Controls.Add(PanelOptions1)
        tbPower.Controls.Add(_lblComm_21)
        tbPower.Controls.Add(_lblComm_20)
        tbPower.Controls.Add(_lblComm_17)
        tbPower.Controls.Add(_lblComm_18)
        tbPower.Controls.Add(_lblComm_19)
        tbPower.Controls.Add(_lblComm_3)
        tbPower.Location = New System.Drawing.Point(4, 22)
        tbPower.Name = "tbPower"
        tbPower.Padding = New System.Windows.Forms.Padding(3)
        tbPower.Size = New System.Drawing.Size(284, 346)
        tbPower.TabIndex = 0
        tbPower.Text = "Power Panel"
        tbPower.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Label108.AutoSize = True
        Label108.BackColor = System.Drawing.Color.Transparent
        Label108.Cursor = System.Windows.Forms.Cursors.Default
        Label108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Label108.Location = New System.Drawing.Point(96, 26)
        Label108.Name = "Label108"
        Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label108.Size = New System.Drawing.Size(90, 14)
        Label108.TabIndex = 81
        Label108.Text = "PE - Power Panel"
        Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Label95.BackColor = System.Drawing.Color.Transparent
        Label95.Cursor = System.Windows.Forms.Cursors.Default
        Label95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Label95.Location = New System.Drawing.Point(203, 291)
        Label95.Name = "Label95"
        Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label95.Size = New System.Drawing.Size(55, 29)
        Label95.TabIndex = 64
        Label95.Text = "81"" H"
        Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_BaseFrame_P_3
        '
        Ex_BaseFrame_P_3.Image = CType(resources.GetObject("Ex_BaseFrame_P_3.Image"), System.Drawing.Image)
        Ex_BaseFrame_P_3.Location = New System.Drawing.Point(22, 199)
        Ex_BaseFrame_P_3.Name = "Ex_BaseFrame_P_3"
        Ex_BaseFrame_P_3.Size = New System.Drawing.Size(56, 93)
        Ex_BaseFrame_P_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_P_3.TabIndex = 63
        Ex_BaseFrame_P_3.TabStop = False
        Ex_BaseFrame_P_3.Tag = "3"
        '
        'Ex_BaseFrame_P_4
        '
        Ex_BaseFrame_P_4.Image = CType(resources.GetObject("Ex_BaseFrame_P_4.Image"), System.Drawing.Image)
        Ex_BaseFrame_P_4.Location = New System.Drawing.Point(83, 190)
        Ex_BaseFrame_P_4.Name = "Ex_BaseFrame_P_4"
        Ex_BaseFrame_P_4.Size = New System.Drawing.Size(56, 102)
        Ex_BaseFrame_P_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_P_4.TabIndex = 62
        Ex_BaseFrame_P_4.TabStop = False
        Ex_BaseFrame_P_4.Tag = "4"
        '
        'Ex_BaseFrame_P_5
        '
        Ex_BaseFrame_P_5.Image = CType(resources.GetObject("Ex_BaseFrame_P_5.Image"), System.Drawing.Image)
        Ex_BaseFrame_P_5.Location = New System.Drawing.Point(144, 182)
        Ex_BaseFrame_P_5.Name = "Ex_BaseFrame_P_5"
        Ex_BaseFrame_P_5.Size = New System.Drawing.Size(56, 110)
        Ex_BaseFrame_P_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_P_5.TabIndex = 61
        Ex_BaseFrame_P_5.TabStop = False
        Ex_BaseFrame_P_5.Tag = "5"
        '
        'Ex_BaseFrame_P_6
        '
        Ex_BaseFrame_P_6.Image = CType(resources.GetObject("Ex_BaseFrame_P_6.Image"), System.Drawing.Image)
        Ex_BaseFrame_P_6.Location = New System.Drawing.Point(205, 168)
        Ex_BaseFrame_P_6.Name = "Ex_BaseFrame_P_6"
        Ex_BaseFrame_P_6.Size = New System.Drawing.Size(56, 124)
        Ex_BaseFrame_P_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_P_6.TabIndex = 60
        Ex_BaseFrame_P_6.TabStop = False
        Ex_BaseFrame_P_6.Tag = "6"
        '
        'Ex_BaseFrame_P_0
        '
        Ex_BaseFrame_P_0.Image = CType(resources.GetObject("Ex_BaseFrame_P_0.Image"), System.Drawing.Image)
        Ex_BaseFrame_P_0.Location = New System.Drawing.Point(22, 87)
        Ex_BaseFrame_P_0.Name = "Ex_BaseFrame_P_0"
        Ex_BaseFrame_P_0.Size = New System.Drawing.Size(56, 56)
        Ex_BaseFrame_P_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_P_0.TabIndex = 59
        Ex_BaseFrame_P_0.TabStop = False
        Ex_BaseFrame_P_0.Tag = "0"
        '
        'Ex_BaseFrame_P_1
        '
        Ex_BaseFrame_P_1.Image = CType(resources.GetObject("Ex_BaseFrame_P_1.Image"), System.Drawing.Image)
        Ex_BaseFrame_P_1.Location = New System.Drawing.Point(83, 78)
        Ex_BaseFrame_P_1.Name = "Ex_BaseFrame_P_1"
        Ex_BaseFrame_P_1.Size = New System.Drawing.Size(56, 65)
        Ex_BaseFrame_P_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_P_1.TabIndex = 58
        Ex_BaseFrame_P_1.TabStop = False
        Ex_BaseFrame_P_1.Tag = "1"
        '
        'Ex_BaseFrame_P_2
        '
        Ex_BaseFrame_P_2.Image = CType(resources.GetObject("Ex_BaseFrame_P_2.Image"), System.Drawing.Image)
        Ex_BaseFrame_P_2.Location = New System.Drawing.Point(144, 64)
        Ex_BaseFrame_P_2.Name = "Ex_BaseFrame_P_2"
        Ex_BaseFrame_P_2.Size = New System.Drawing.Size(56, 79)
        Ex_BaseFrame_P_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_P_2.TabIndex = 57
        Ex_BaseFrame_P_2.TabStop = False
        Ex_BaseFrame_P_2.Tag = "2"
        '
        'PanelOptions1
        '
        PanelOptions1.Image = CType(resources.GetObject("PanelOptions1.Image"), System.Drawing.Image)
        PanelOptions1.Location = New System.Drawing.Point(266, 0)
        PanelOptions1.Name = "PanelOptions1"
        PanelOptions1.Size = New System.Drawing.Size(17, 16)
        PanelOptions1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        PanelOptions1.TabIndex = 56
        PanelOptions1.TabStop = False
        PanelOptions1.Tag = "1"
        '
        '_lblComm_21
        '
        _lblComm_21.BackColor = System.Drawing.Color.Transparent
        _lblComm_21.Cursor = System.Windows.Forms.Cursors.Default
        _lblComm_21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _lblComm_21.ForeColor = System.Drawing.SystemColors.ControlText
        _lblComm_21.Location = New System.Drawing.Point(145, 291)
        _lblComm_21.Name = "_lblComm_21"
        _lblComm_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lblComm_21.Size = New System.Drawing.Size(55, 29)
        _lblComm_21.TabIndex = 47
        _lblComm_21.Text = "72"" H"
        _lblComm_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblComm_20
        '
        _lblComm_20.BackColor = System.Drawing.Color.Transparent
        _lblComm_20.Cursor = System.Windows.Forms.Cursors.Default
        _lblComm_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _lblComm_20.ForeColor = System.Drawing.SystemColors.ControlText
        _lblComm_20.Location = New System.Drawing.Point(84, 291)
        _lblComm_20.Name = "_lblComm_20"
        _lblComm_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lblComm_20.Size = New System.Drawing.Size(52, 29)
        _lblComm_20.TabIndex = 46
        _lblComm_20.Text = "66"" H"
        _lblComm_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblComm_17
        '
        _lblComm_17.BackColor = System.Drawing.Color.Transparent
        _lblComm_17.Cursor = System.Windows.Forms.Cursors.Default
        _lblComm_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _lblComm_17.ForeColor = System.Drawing.SystemColors.ControlText
        _lblComm_17.Location = New System.Drawing.Point(84, 145)
        _lblComm_17.Name = "_lblComm_17"
        _lblComm_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lblComm_17.Size = New System.Drawing.Size(55, 29)
        _lblComm_17.TabIndex = 45
        _lblComm_17.Text = "42""  H"
        _lblComm_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblComm_18
        '
        _lblComm_18.BackColor = System.Drawing.Color.Transparent
        _lblComm_18.Cursor = System.Windows.Forms.Cursors.Default
        _lblComm_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _lblComm_18.ForeColor = System.Drawing.SystemColors.ControlText
        _lblComm_18.Location = New System.Drawing.Point(145, 145)
        _lblComm_18.Name = "_lblComm_18"
        _lblComm_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lblComm_18.Size = New System.Drawing.Size(52, 29)
        _lblComm_18.TabIndex = 44
        _lblComm_18.Text = "51""  H"
        _lblComm_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblComm_19
        '
        _lblComm_19.BackColor = System.Drawing.Color.Transparent
        _lblComm_19.Cursor = System.Windows.Forms.Cursors.Default
        _lblComm_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _lblComm_19.ForeColor = System.Drawing.SystemColors.ControlText
        _lblComm_19.Location = New System.Drawing.Point(23, 291)
        _lblComm_19.Name = "_lblComm_19"
        _lblComm_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lblComm_19.Size = New System.Drawing.Size(55, 29)
        _lblComm_19.TabIndex = 43
        _lblComm_19.Text = "60""  H"
        _lblComm_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_lblComm_3
        '
        _lblComm_3.BackColor = System.Drawing.Color.Transparent
        _lblComm_3.Cursor = System.Windows.Forms.Cursors.Default
        _lblComm_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _lblComm_3.ForeColor = System.Drawing.SystemColors.ControlText
        _lblComm_3.Location = New System.Drawing.Point(23, 145)
        _lblComm_3.Name = "_lblComm_3"
        _lblComm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lblComm_3.Size = New System.Drawing.Size(55, 29)
        _lblComm_3.TabIndex = 42
        _lblComm_3.Text = "36""  H"
        _lblComm_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbModular
        '
        tbModular.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tbModular.Controls.Add(Label106)
        tbModular.Controls.Add(Paneloptions3)
        tbModular.Controls.Add(Label96)
        tbModular.Controls.Add(Ex_BaseFrame_MP_4)
        tbModular.Controls.Add(Ex_BaseFrame_MP_6)
        tbModular.Controls.Add(Ex_BaseFrame_MP_0)
        tbModular.Controls.Add(Ex_BaseFrame_MP_2)
        tbModular.Controls.Add(Label100)
        tbModular.Controls.Add(Label101)
        tbModular.Controls.Add(Label103)
        tbModular.Location = New System.Drawing.Point(4, 22)
        tbModular.Name = "tbModular"
        tbModular.Size = New System.Drawing.Size(284, 346)
        tbModular.TabIndex = 1
        tbModular.Text = "Modular Power Panel"
        tbModular.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Label106.AutoSize = True
        Label106.BackColor = System.Drawing.Color.Transparent
        Label106.Cursor = System.Windows.Forms.Cursors.Default
        Label106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Label106.Location = New System.Drawing.Point(75, 26)
        Label106.Name = "Label106"
        Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label106.Size = New System.Drawing.Size(133, 14)
        Label106.TabIndex = 80
        Label106.Text = "PM - Modular Power Panel"
        Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Paneloptions3
        '
        Paneloptions3.Image = CType(resources.GetObject("Paneloptions3.Image"), System.Drawing.Image)
        Paneloptions3.Location = New System.Drawing.Point(266, 0)
        Paneloptions3.Name = "Paneloptions3"
        Paneloptions3.Size = New System.Drawing.Size(17, 16)
        Paneloptions3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Paneloptions3.TabIndex = 79
        Paneloptions3.TabStop = False
        Paneloptions3.Tag = "3"
        '
        'Label96
        '
        Label96.BackColor = System.Drawing.Color.Transparent
        Label96.Cursor = System.Windows.Forms.Cursors.Default
        Label96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Label96.Location = New System.Drawing.Point(203, 222)
        Label96.Name = "Label96"
        Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label96.Size = New System.Drawing.Size(55, 29)
        Label96.TabIndex = 78
        Label96.Text = "81"" H"
        Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_BaseFrame_MP_4
        '
        Ex_BaseFrame_MP_4.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_BaseFrame_MP_4.Image = CType(resources.GetObject("Ex_BaseFrame_MP_4.Image"), System.Drawing.Image)
        Ex_BaseFrame_MP_4.Location = New System.Drawing.Point(144, 118)
        Ex_BaseFrame_MP_4.Name = "Ex_BaseFrame_MP_4"
        Ex_BaseFrame_MP_4.Size = New System.Drawing.Size(56, 102)
        Ex_BaseFrame_MP_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_MP_4.TabIndex = 76
        Ex_BaseFrame_MP_4.TabStop = False
        Ex_BaseFrame_MP_4.Tag = "4"
        '
        'Ex_BaseFrame_MP_6
        '
        Ex_BaseFrame_MP_6.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_BaseFrame_MP_6.Image = CType(resources.GetObject("Ex_BaseFrame_MP_6.Image"), System.Drawing.Image)
        Ex_BaseFrame_MP_6.Location = New System.Drawing.Point(205, 96)
        Ex_BaseFrame_MP_6.Name = "Ex_BaseFrame_MP_6"
        Ex_BaseFrame_MP_6.Size = New System.Drawing.Size(56, 124)
        Ex_BaseFrame_MP_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_MP_6.TabIndex = 74
        Ex_BaseFrame_MP_6.TabStop = False
        Ex_BaseFrame_MP_6.Tag = "6"
        '
        'Ex_BaseFrame_MP_0
        '
        Ex_BaseFrame_MP_0.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_BaseFrame_MP_0.Image = CType(resources.GetObject("Ex_BaseFrame_MP_0.Image"), System.Drawing.Image)
        Ex_BaseFrame_MP_0.Location = New System.Drawing.Point(22, 164)
        Ex_BaseFrame_MP_0.Name = "Ex_BaseFrame_MP_0"
        Ex_BaseFrame_MP_0.Size = New System.Drawing.Size(56, 56)
        Ex_BaseFrame_MP_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_MP_0.TabIndex = 73
        Ex_BaseFrame_MP_0.TabStop = False
        Ex_BaseFrame_MP_0.Tag = "0"
        '
        'Ex_BaseFrame_MP_2
        '
        Ex_BaseFrame_MP_2.Cursor = System.Windows.Forms.Cursors.Hand
        Ex_BaseFrame_MP_2.Image = CType(resources.GetObject("Ex_BaseFrame_MP_2.Image"), System.Drawing.Image)
        Ex_BaseFrame_MP_2.Location = New System.Drawing.Point(83, 141)
        Ex_BaseFrame_MP_2.Name = "Ex_BaseFrame_MP_2"
        Ex_BaseFrame_MP_2.Size = New System.Drawing.Size(56, 79)
        Ex_BaseFrame_MP_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Ex_BaseFrame_MP_2.TabIndex = 71
        Ex_BaseFrame_MP_2.TabStop = False
        Ex_BaseFrame_MP_2.Tag = "2"
        '
        'Label100
        '
        Label100.BackColor = System.Drawing.Color.Transparent
        Label100.Cursor = System.Windows.Forms.Cursors.Default
        Label100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Label100.Location = New System.Drawing.Point(84, 222)
        Label100.Name = "Label100"
        Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label100.Size = New System.Drawing.Size(55, 29)
        Label100.TabIndex = 68
        Label100.Text = "51""  H"
        Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Label101.BackColor = System.Drawing.Color.Transparent
        Label101.Cursor = System.Windows.Forms.Cursors.Default
        Label101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Label101.Location = New System.Drawing.Point(145, 222)
        Label101.Name = "Label101"
        Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label101.Size = New System.Drawing.Size(52, 29)
        Label101.TabIndex = 67
        Label101.Text = "66""  H"
        Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Label103.BackColor = System.Drawing.Color.Transparent
        Label103.Cursor = System.Windows.Forms.Cursors.Default
        Label103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label103.ForeColor = System.Drawing.SystemColors.ControlText
        Label103.Location = New System.Drawing.Point(23, 222)
        Label103.Name = "Label103"
        Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label103.Size = New System.Drawing.Size(55, 29)
        Label103.TabIndex = 65
        Label103.Text = "36""  H"
        Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbSuper
        '
        tbSuper.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        tbSuper.Controls.Add(Label97)
        tbSuper.Controls.Add(Paneloptions0)
        tbSuper.Controls.Add(Label102)
        tbSuper.Controls.Add(Ex_BaseFrame_S_4)
        tbSuper.Controls.Add(Ex_BaseFrame_S_6)
        tbSuper.Controls.Add(Ex_BaseFrame_S_0)
        tbSuper.Controls.Add(Ex_BaseFrame_S_2)
        tbSuper.Controls.Add(Label104)
        tbSuper.Controls.Add(Label105)
        tbSuper.Controls.Add(Label107)
        tbSuper.Location = New System.Drawing.Point(4, 22)
        tbSuper.Name = "tbSuper"
        tbSuper.Size = New System.Drawing.Size(284, 346)
        tbSuper.TabIndex = 2
        tbSuper.Text = "Super Panel"
        tbSuper.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Label97.AutoSize = True
        Label97.BackColor = System.Drawing.Color.Transparent
        Label97.Cursor = System.Windows.Forms.Cursors.Default
        Label97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Label97.Location = New System.Drawing.Point(97, 26)
        Label97.Name = "Label97"
        Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label97.Size = New System.Drawing.Size(88, 14)
        Label97.TabIndex = 90
        Label97.Text = "PX - Super Panel"
        Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Paneloptions0
        '
        Paneloptions0.Image = CType(resources.GetObject("Paneloptions0.Image"), System.Drawing.Image)
        Paneloptions0.Location = New System.Drawing.Point(266, 0)
        Paneloptions0.Name = "Paneloptions0"
        Paneloptions0.Size = New System.Drawing.Size(17, 16)
        Paneloptions0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Paneloptions0.TabIndex = 89
        Paneloptions0.TabStop = False
        Paneloptions0.Tag = "3"
        '
        'Label102
        '
        Label102.BackColor = System.Drawing.Color.Transparent
        Label102.Cursor = System.Windows.Forms.Cursors.Default
        Label102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
