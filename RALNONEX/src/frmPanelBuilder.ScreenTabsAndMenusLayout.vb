#Region "Imports"

Imports Microsoft.Win32
Imports System.IO
Imports System.Drawing.Imaging

Imports System.Drawing.Printing
#End Region

#Region "frmPanelBuilder"
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.Ex_Fabric3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(284, 394)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Fabric Inset Screen (JCF)"
        Me.TabPage4.UseVisualStyleBackColor = True
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(323, 240)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(38, 13)
        Me.Label33.TabIndex = 62
        Me.Label33.Text = "60""  H"
        'Ex_Fabric8
        Me.Ex_Fabric8.Image = CType(resources.GetObject("Ex_Fabric8.Image"), System.Drawing.Image)
        Me.Ex_Fabric8.Location = New System.Drawing.Point(285, 10)
        Me.Ex_Fabric8.Name = "Ex_Fabric8"
        Me.Ex_Fabric8.Size = New System.Drawing.Size(115, 228)
        Me.Ex_Fabric8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Fabric8.TabIndex = 61
        Me.Ex_Fabric8.TabStop = False
        Me.Ex_Fabric8.Tag = "8"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(188, 193)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(38, 13)
        Me.Label26.TabIndex = 60
        Me.Label26.Text = "48""  H"
        'Ex_Fabric7
        Me.Ex_Fabric7.Image = CType(resources.GetObject("Ex_Fabric7.Image"), System.Drawing.Image)
        Me.Ex_Fabric7.Location = New System.Drawing.Point(150, 10)
        Me.Ex_Fabric7.Name = "Ex_Fabric7"
        Me.Ex_Fabric7.Size = New System.Drawing.Size(115, 180)
        Me.Ex_Fabric7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Fabric7.TabIndex = 59
        Me.Ex_Fabric7.TabStop = False
        Me.Ex_Fabric7.Tag = "7"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(188, 343)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(38, 13)
        Me.Label27.TabIndex = 58
        Me.Label27.Text = "40""  H"
        'Ex_Fabric6
        Me.Ex_Fabric6.Image = CType(resources.GetObject("Ex_Fabric6.Image"), System.Drawing.Image)
        Me.Ex_Fabric6.Location = New System.Drawing.Point(150, 229)
        Me.Ex_Fabric6.Name = "Ex_Fabric6"
        Me.Ex_Fabric6.Size = New System.Drawing.Size(115, 111)
        Me.Ex_Fabric6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Fabric6.TabIndex = 57
        Me.Ex_Fabric6.TabStop = False
        Me.Ex_Fabric6.Tag = "6"
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(55, 343)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(38, 13)
        Me.Label30.TabIndex = 56
        Me.Label30.Text = "28""  H"
        'Ex_Fabric5
        Me.Ex_Fabric5.Image = CType(resources.GetObject("Ex_Fabric5.Image"), System.Drawing.Image)
        Me.Ex_Fabric5.Location = New System.Drawing.Point(17, 240)
        Me.Ex_Fabric5.Name = "Ex_Fabric5"
        Me.Ex_Fabric5.Size = New System.Drawing.Size(115, 100)
        Me.Ex_Fabric5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Fabric5.TabIndex = 55
        Me.Ex_Fabric5.TabStop = False
        Me.Ex_Fabric5.Tag = "5"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(55, 184)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(38, 13)
        Me.Label31.TabIndex = 54
        Me.Label31.Text = "20""  H"
        'Ex_Fabric4
        Me.Ex_Fabric4.Image = CType(resources.GetObject("Ex_Fabric4.Image"), System.Drawing.Image)
        Me.Ex_Fabric4.Location = New System.Drawing.Point(17, 113)
        Me.Ex_Fabric4.Name = "Ex_Fabric4"
        Me.Ex_Fabric4.Size = New System.Drawing.Size(115, 68)
        Me.Ex_Fabric4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Fabric4.TabIndex = 53
        Me.Ex_Fabric4.TabStop = False
        Me.Ex_Fabric4.Tag = "4"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(55, 59)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 13)
        Me.Label32.TabIndex = 52
        Me.Label32.Text = "14""  H"
        'Ex_Fabric3
        Me.Ex_Fabric3.Image = CType(resources.GetObject("Ex_Fabric3.Image"), System.Drawing.Image)
        Me.Ex_Fabric3.Location = New System.Drawing.Point(17, 10)
        Me.Ex_Fabric3.Name = "Ex_Fabric3"
        Me.Ex_Fabric3.Size = New System.Drawing.Size(115, 44)
        Me.Ex_Fabric3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Fabric3.TabIndex = 51
        Me.Ex_Fabric3.TabStop = False
        Me.Ex_Fabric3.Tag = "3"
        'Tab_Page3
        Me.Tab_Page3.Controls.Add(Me.TabPage18)
        Me.Tab_Page3.Location = New System.Drawing.Point(332, 63)
        Me.Tab_Page3.Name = "Tab_Page3"
        Me.Tab_Page3.Padding = New System.Drawing.Point(36, 3)
        Me.Tab_Page3.SelectedIndex = 0
        Me.Tab_Page3.Size = New System.Drawing.Size(292, 420)
        Me.Tab_Page3.TabIndex = 87
        Me.Tab_Page3.TabStop = False
        Me.Tab_Page3.Tag = "3"
        'TabPage18
        Me.TabPage18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage18.Controls.Add(Me.Label8)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard6)
        Me.TabPage18.Controls.Add(Me.Label5)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard5)
        Me.TabPage18.Controls.Add(Me.Label7)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard4)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(284, 394)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Whiteboard Inset Screen (JCRWW/JCRWF)"
        Me.TabPage18.UseVisualStyleBackColor = True
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(55, 359)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "40""  H"
        'Ex_Whiteboard6
        Me.Ex_Whiteboard6.Image = CType(resources.GetObject("Ex_Whiteboard6.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard6.Location = New System.Drawing.Point(17, 210)
        Me.Ex_Whiteboard6.Name = "Ex_Whiteboard6"
        Me.Ex_Whiteboard6.Size = New System.Drawing.Size(115, 148)
        Me.Ex_Whiteboard6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Whiteboard6.TabIndex = 37
        Me.Ex_Whiteboard6.TabStop = False
        Me.Ex_Whiteboard6.Tag = "6"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(55, 195)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "28""  H"
        'Ex_Whiteboard5
        Me.Ex_Whiteboard5.Image = CType(resources.GetObject("Ex_Whiteboard5.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard5.Location = New System.Drawing.Point(17, 94)
        Me.Ex_Whiteboard5.Name = "Ex_Whiteboard5"
        Me.Ex_Whiteboard5.Size = New System.Drawing.Size(115, 100)
        Me.Ex_Whiteboard5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Whiteboard5.TabIndex = 35
        Me.Ex_Whiteboard5.TabStop = False
        Me.Ex_Whiteboard5.Tag = "5"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(55, 79)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "20""  H"
        'Ex_Whiteboard4
        Me.Ex_Whiteboard4.Image = CType(resources.GetObject("Ex_Whiteboard4.Image"), System.Drawing.Image)
        Me.Ex_Whiteboard4.Location = New System.Drawing.Point(17, 10)
        Me.Ex_Whiteboard4.Name = "Ex_Whiteboard4"
        Me.Ex_Whiteboard4.Size = New System.Drawing.Size(115, 68)
        Me.Ex_Whiteboard4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Whiteboard4.TabIndex = 33
        Me.Ex_Whiteboard4.TabStop = False
        Me.Ex_Whiteboard4.Tag = "4"
        'Tab_Page2
        Me.Tab_Page2.Controls.Add(Me.TabPage16)
        Me.Tab_Page2.Location = New System.Drawing.Point(332, 63)
        Me.Tab_Page2.Name = "Tab_Page2"
        Me.Tab_Page2.Padding = New System.Drawing.Point(45, 3)
        Me.Tab_Page2.SelectedIndex = 0
        Me.Tab_Page2.Size = New System.Drawing.Size(292, 420)
        Me.Tab_Page2.TabIndex = 94
        Me.Tab_Page2.TabStop = False
        Me.Tab_Page2.Tag = "2"
        'TabPage16
        Me.TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage16.Controls.Add(Me.Label4)
        Me.TabPage16.Controls.Add(Me.Ex_Accessory5)
        Me.TabPage16.Controls.Add(Me.Label59)
        Me.TabPage16.Controls.Add(Me.Ex_Accessory4)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(284, 394)
        Me.TabPage16.TabIndex = 2
        Me.TabPage16.Text = "Accessory Inset Screen (JCQAA/JCQAF)"
        Me.TabPage16.UseVisualStyleBackColor = True
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(55, 218)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "28""  H"
        'Ex_Accessory5
        Me.Ex_Accessory5.Image = CType(resources.GetObject("Ex_Accessory5.Image"), System.Drawing.Image)
        Me.Ex_Accessory5.Location = New System.Drawing.Point(17, 117)
        Me.Ex_Accessory5.Name = "Ex_Accessory5"
        Me.Ex_Accessory5.Size = New System.Drawing.Size(115, 100)
        Me.Ex_Accessory5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Accessory5.TabIndex = 31
        Me.Ex_Accessory5.TabStop = False
        Me.Ex_Accessory5.Tag = "5"
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Location = New System.Drawing.Point(55, 79)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(38, 13)
        Me.Label59.TabIndex = 30
        Me.Label59.Text = "20""  H"
        'Ex_Accessory4
        Me.Ex_Accessory4.Image = CType(resources.GetObject("Ex_Accessory4.Image"), System.Drawing.Image)
        Me.Ex_Accessory4.Location = New System.Drawing.Point(17, 10)
        Me.Ex_Accessory4.Name = "Ex_Accessory4"
        Me.Ex_Accessory4.Size = New System.Drawing.Size(115, 68)
        Me.Ex_Accessory4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Accessory4.TabIndex = 29
        Me.Ex_Accessory4.TabStop = False
        Me.Ex_Accessory4.Tag = "4"
        'Tab_Page5
        Me.Tab_Page5.Controls.Add(Me.TabPage25)
        Me.Tab_Page5.Location = New System.Drawing.Point(332, 63)
        Me.Tab_Page5.Name = "Tab_Page5"
        Me.Tab_Page5.Padding = New System.Drawing.Point(83, 3)
        Me.Tab_Page5.SelectedIndex = 0
        Me.Tab_Page5.Size = New System.Drawing.Size(292, 420)
        Me.Tab_Page5.TabIndex = 91
        Me.Tab_Page5.TabStop = False
        Me.Tab_Page5.Tag = "5"
        'TabPage25
        Me.TabPage25.AutoScroll = True
        Me.TabPage25.BackColor = System.Drawing.Color.White
        Me.TabPage25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage25.Controls.Add(Me.Label9)
        Me.TabPage25.Controls.Add(Me.Ex_Metal4)
        Me.TabPage25.Controls.Add(Me.Label10)
        Me.TabPage25.Controls.Add(Me.Ex_Metal3)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(284, 394)
        Me.TabPage25.TabIndex = 0
        Me.TabPage25.Text = "Metal Inset Screen (JCM)"
        Me.TabPage25.ToolTipText = "Metal Inset Screen"
        Me.TabPage25.UseVisualStyleBackColor = True
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(55, 190)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "20""  H"
        'Ex_Metal4
        Me.Ex_Metal4.Image = CType(resources.GetObject("Ex_Metal4.Image"), System.Drawing.Image)
        Me.Ex_Metal4.Location = New System.Drawing.Point(17, 117)
        Me.Ex_Metal4.Name = "Ex_Metal4"
        Me.Ex_Metal4.Size = New System.Drawing.Size(115, 68)
        Me.Ex_Metal4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Metal4.TabIndex = 39
        Me.Ex_Metal4.TabStop = False
        Me.Ex_Metal4.Tag = "4"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(55, 59)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "14""  H"
        'Ex_Metal3
        Me.Ex_Metal3.Image = CType(resources.GetObject("Ex_Metal3.Image"), System.Drawing.Image)
        Me.Ex_Metal3.Location = New System.Drawing.Point(17, 10)
        Me.Ex_Metal3.Name = "Ex_Metal3"
        Me.Ex_Metal3.Size = New System.Drawing.Size(115, 44)
        Me.Ex_Metal3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Metal3.TabIndex = 37
        Me.Ex_Metal3.TabStop = False
        Me.Ex_Metal3.Tag = "3"
        'Tab_Page9
        Me.Tab_Page9.Controls.Add(Me.TabPage15)
        Me.Tab_Page9.Location = New System.Drawing.Point(332, 63)
        Me.Tab_Page9.Name = "Tab_Page9"
        Me.Tab_Page9.Padding = New System.Drawing.Point(58, 3)
        Me.Tab_Page9.SelectedIndex = 0
        Me.Tab_Page9.Size = New System.Drawing.Size(292, 420)
        Me.Tab_Page9.TabIndex = 77
        Me.Tab_Page9.TabStop = False
        Me.Tab_Page9.Tag = "9"
        'TabPage15
        Me.TabPage15.BackColor = System.Drawing.Color.White
        Me.TabPage15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage15.Controls.Add(Me.lblClampOn0)
        Me.TabPage15.Controls.Add(Me.lblClampOn1)
        Me.TabPage15.Controls.Add(Me.Ex_ClampOn1)
        Me.TabPage15.Controls.Add(Me.Label2)
        Me.TabPage15.Controls.Add(Me.Label21)
        Me.TabPage15.Controls.Add(Me.Ex_ClampOn0)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(284, 394)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Clamp-On Translucent Screen JCT)"
        'lblClampOn0
        Me.lblClampOn0.AutoSize = True
        Me.lblClampOn0.BackColor = System.Drawing.Color.Transparent
        Me.lblClampOn0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblClampOn0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClampOn0.ForeColor = System.Drawing.Color.Magenta
        Me.lblClampOn0.Location = New System.Drawing.Point(135, 61)
        Me.lblClampOn0.Name = "lblClampOn0"
        Me.lblClampOn0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblClampOn0.Size = New System.Drawing.Size(14, 15)
        Me.lblClampOn0.TabIndex = 103
        Me.lblClampOn0.Tag = "0"
        Me.lblClampOn0.Text = "0"
        Me.lblClampOn0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblClampOn1
        Me.lblClampOn1.AutoSize = True
        Me.lblClampOn1.BackColor = System.Drawing.Color.Transparent
        Me.lblClampOn1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblClampOn1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClampOn1.ForeColor = System.Drawing.Color.Magenta
        Me.lblClampOn1.Location = New System.Drawing.Point(135, 214)
        Me.lblClampOn1.Name = "lblClampOn1"
        Me.lblClampOn1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblClampOn1.Size = New System.Drawing.Size(14, 15)
        Me.lblClampOn1.TabIndex = 104
        Me.lblClampOn1.Tag = "1"
        Me.lblClampOn1.Text = "0"
        Me.lblClampOn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Ex_ClampOn1
        Me.Ex_ClampOn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_ClampOn1.Image = CType(resources.GetObject("Ex_ClampOn1.Image"), System.Drawing.Image)
        Me.Ex_ClampOn1.Location = New System.Drawing.Point(99, 231)
        Me.Ex_ClampOn1.Name = "Ex_ClampOn1"
        Me.Ex_ClampOn1.Size = New System.Drawing.Size(85, 90)
        Me.Ex_ClampOn1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_ClampOn1.TabIndex = 101
        Me.Ex_ClampOn1.TabStop = False
        Me.Ex_ClampOn1.Tag = "1"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(123, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(36, 14)
        Me.Label2.TabIndex = 99
        Me.Label2.Text = "12""  H"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(123, 324)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(36, 14)
        Me.Label21.TabIndex = 102
        Me.Label21.Text = "20""  H"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Ex_ClampOn0
        Me.Ex_ClampOn0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_ClampOn0.Image = CType(resources.GetObject("Ex_ClampOn0.Image"), System.Drawing.Image)
        Me.Ex_ClampOn0.Location = New System.Drawing.Point(99, 78)
        Me.Ex_ClampOn0.Name = "Ex_ClampOn0"
        Me.Ex_ClampOn0.Size = New System.Drawing.Size(85, 66)
        Me.Ex_ClampOn0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_ClampOn0.TabIndex = 100
        Me.Ex_ClampOn0.TabStop = False
        Me.Ex_ClampOn0.Tag = "0"
        'Tab_Page0
        Me.Tab_Page0.Controls.Add(Me.TabPage2)
        Me.Tab_Page0.Location = New System.Drawing.Point(332, 63)
        Me.Tab_Page0.Name = "Tab_Page0"
        Me.Tab_Page0.Padding = New System.Drawing.Point(75, 3)
        Me.Tab_Page0.SelectedIndex = 0
        Me.Tab_Page0.Size = New System.Drawing.Size(292, 420)
        Me.Tab_Page0.TabIndex = 89
        Me.Tab_Page0.TabStop = False
        Me.Tab_Page0.Tag = "0"
        'TabPage2
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate4)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Ex_Laminate3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(284, 394)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Laminate Inset Screen (JCL)"
        Me.TabPage2.UseVisualStyleBackColor = True
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(55, 190)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 13)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "20""  H"
        'Ex_Laminate4
        Me.Ex_Laminate4.Image = CType(resources.GetObject("Ex_Laminate4.Image"), System.Drawing.Image)
        Me.Ex_Laminate4.Location = New System.Drawing.Point(17, 117)
        Me.Ex_Laminate4.Name = "Ex_Laminate4"
        Me.Ex_Laminate4.Size = New System.Drawing.Size(115, 68)
        Me.Ex_Laminate4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Laminate4.TabIndex = 43
        Me.Ex_Laminate4.TabStop = False
        Me.Ex_Laminate4.Tag = "4"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(55, 59)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "14""  H"
        'Ex_Laminate3
        Me.Ex_Laminate3.Image = CType(resources.GetObject("Ex_Laminate3.Image"), System.Drawing.Image)
        Me.Ex_Laminate3.Location = New System.Drawing.Point(17, 10)
        Me.Ex_Laminate3.Name = "Ex_Laminate3"
        Me.Ex_Laminate3.Size = New System.Drawing.Size(115, 44)
        Me.Ex_Laminate3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Laminate3.TabIndex = 41
        Me.Ex_Laminate3.TabStop = False
        Me.Ex_Laminate3.Tag = "3"
        'Tab_Page6
        Me.Tab_Page6.Controls.Add(Me.TabPage17)
        Me.Tab_Page6.Controls.Add(Me.TabPage1)
        Me.Tab_Page6.Location = New System.Drawing.Point(332, 63)
        Me.Tab_Page6.Name = "Tab_Page6"
        Me.Tab_Page6.Padding = New System.Drawing.Point(35, 3)
        Me.Tab_Page6.SelectedIndex = 0
        Me.Tab_Page6.Size = New System.Drawing.Size(292, 420)
        Me.Tab_Page6.TabIndex = 85
        Me.Tab_Page6.TabStop = False
        Me.Tab_Page6.Tag = "6"
        'TabPage17
        Me.TabPage17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage17.Controls.Add(Me.Ex_Beam0)
        Me.TabPage17.Controls.Add(Me.Label85)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(284, 394)
        Me.TabPage17.TabIndex = 2
        Me.TabPage17.Text = "Beam (JFY)"
        Me.TabPage17.UseVisualStyleBackColor = True
        'Ex_Beam0
        Me.Ex_Beam0.Image = CType(resources.GetObject("Ex_Beam0.Image"), System.Drawing.Image)
        Me.Ex_Beam0.Location = New System.Drawing.Point(17, 10)
        Me.Ex_Beam0.Name = "Ex_Beam0"
        Me.Ex_Beam0.Size = New System.Drawing.Size(115, 12)
        Me.Ex_Beam0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Beam0.TabIndex = 84
        Me.Ex_Beam0.TabStop = False
        Me.Ex_Beam0.Tag = "0"
        'Label85
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Location = New System.Drawing.Point(57, 24)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(35, 13)
        Me.Label85.TabIndex = 83
        Me.Label85.Text = "3""  H "
        'TabPage1
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Ex_SBeam2)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Ex_SBeam1)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Ex_SBeam3)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(284, 394)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "Service Beam (JFL)"
        Me.TabPage1.UseVisualStyleBackColor = True
        'Ex_SBeam2
        Me.Ex_SBeam2.Image = CType(resources.GetObject("Ex_SBeam2.Image"), System.Drawing.Image)
        Me.Ex_SBeam2.Location = New System.Drawing.Point(17, 166)
        Me.Ex_SBeam2.Name = "Ex_SBeam2"
        Me.Ex_SBeam2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_SBeam2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_SBeam2.TabIndex = 90
        Me.Ex_SBeam2.TabStop = False
        Me.Ex_SBeam2.Tag = "2"
        'Label15
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(17, 203)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(115, 28)
        Me.Label15.TabIndex = 89
        Me.Label15.Text = "6"" H Power && Data Access on Two Sides"
        'Ex_SBeam1
        Me.Ex_SBeam1.Image = CType(resources.GetObject("Ex_SBeam1.Image"), System.Drawing.Image)
        Me.Ex_SBeam1.Location = New System.Drawing.Point(17, 88)
        Me.Ex_SBeam1.Name = "Ex_SBeam1"
        Me.Ex_SBeam1.Size = New System.Drawing.Size(115, 36)
        Me.Ex_SBeam1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_SBeam1.TabIndex = 88
        Me.Ex_SBeam1.TabStop = False
        Me.Ex_SBeam1.Tag = "2"
        'Label14
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(17, 125)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(117, 33)
        Me.Label14.TabIndex = 87
        Me.Label14.Text = "6"" H Power && Data Access on One Side"
        'Ex_SBeam3
        Me.Ex_SBeam3.Image = CType(resources.GetObject("Ex_SBeam3.Image"), System.Drawing.Image)
        Me.Ex_SBeam3.Location = New System.Drawing.Point(17, 10)
        Me.Ex_SBeam3.Name = "Ex_SBeam3"
        Me.Ex_SBeam3.Size = New System.Drawing.Size(115, 36)
        Me.Ex_SBeam3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_SBeam3.TabIndex = 86
        Me.Ex_SBeam3.TabStop = False
        Me.Ex_SBeam3.Tag = "2"
        'Label13
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(17, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 29)
        Me.Label13.TabIndex = 85
        Me.Label13.Text = "6"" H No Power or Data Access"
        'mnuMain
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuOptions, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(802, 24)
        Me.mnuMain.TabIndex = 144
        'mnuFile
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuOpen, Me.mnuImport, Me.mnuSave, Me.mnuSaveAs, Me.ToolStripSeparator1, Me.mnuPrintPreview, Me.mnuPrint, Me.ToolStripSeparator2, Me.mnuClose})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Text = "&File"
        'mnuNew
        Me.mnuNew.Image = CType(resources.GetObject("mnuNew.Image"), System.Drawing.Image)
        Me.mnuNew.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuNew.Size = New System.Drawing.Size(206, 22)
        Me.mnuNew.Tag = "New"
        Me.mnuNew.Text = "&New"
        'mnuOpen
        Me.mnuOpen.Image = CType(resources.GetObject("mnuOpen.Image"), System.Drawing.Image)
        Me.mnuOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuOpen.Size = New System.Drawing.Size(206, 22)
        Me.mnuOpen.Text = "&Open"
        'mnuImport
        Me.mnuImport.Name = "mnuImport"
        Me.mnuImport.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.mnuImport.Size = New System.Drawing.Size(206, 22)
        Me.mnuImport.Tag = "Import"
        Me.mnuImport.Text = "Import"
        'mnuSave
        Me.mnuSave.Image = CType(resources.GetObject("mnuSave.Image"), System.Drawing.Image)
        Me.mnuSave.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSave.Size = New System.Drawing.Size(206, 22)
        Me.mnuSave.Text = "&Save"
        'mnuSaveAs
        Me.mnuSaveAs.Image = CType(resources.GetObject("mnuSaveAs.Image"), System.Drawing.Image)
        Me.mnuSaveAs.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(206, 22)
        Me.mnuSaveAs.Tag = "SaveAs"
        Me.mnuSaveAs.Text = "&Save As"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(203, 6)
        'mnuPrintPreview
        Me.mnuPrintPreview.Image = CType(resources.GetObject("mnuPrintPreview.Image"), System.Drawing.Image)
        Me.mnuPrintPreview.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPrintPreview.Name = "mnuPrintPreview"
        Me.mnuPrintPreview.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnuPrintPreview.Size = New System.Drawing.Size(206, 22)
        Me.mnuPrintPreview.Text = "Pre&view Panel Type"
        'mnuPrint
        Me.mnuPrint.Image = CType(resources.GetObject("mnuPrint.Image"), System.Drawing.Image)
        Me.mnuPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuPrint.Size = New System.Drawing.Size(206, 22)
        Me.mnuPrint.Text = "&Print"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(203, 6)
        'mnuClose
        Me.mnuClose.Image = CType(resources.GetObject("mnuClose.Image"), System.Drawing.Image)
        Me.mnuClose.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.mnuClose.Size = New System.Drawing.Size(206, 22)
        Me.mnuClose.Tag = "Close"
        Me.mnuClose.Text = "&Close"
        'mnuView
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPN, Me.ToolStripSeparator18, Me.mnuGraphic, Me.mnuStatusbar, Me.mnuOnTop, Me.mnuPath, Me.mnuShowTip})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.mnuView.Size = New System.Drawing.Size(41, 20)
        Me.mnuView.Text = "&View"
        'mnuPN
        Me.mnuPN.Image = CType(resources.GetObject("mnuPN.Image"), System.Drawing.Image)
        Me.mnuPN.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPN.Name = "mnuPN"
        Me.mnuPN.Size = New System.Drawing.Size(172, 22)
        Me.mnuPN.Text = "Part Num&ber"
        'ToolStripSeparator18
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(169, 6)
        'mnuGraphic
        Me.mnuGraphic.Image = CType(resources.GetObject("mnuGraphic.Image"), System.Drawing.Image)
        Me.mnuGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuGraphic.Name = "mnuGraphic"
        Me.mnuGraphic.Size = New System.Drawing.Size(172, 22)
        Me.mnuGraphic.Tag = "Graph"
        Me.mnuGraphic.Text = "Graphic"
        'mnuStatusbar
        Me.mnuStatusbar.Checked = True
        Me.mnuStatusbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuStatusbar.Image = CType(resources.GetObject("mnuStatusbar.Image"), System.Drawing.Image)
        Me.mnuStatusbar.Name = "mnuStatusbar"
        Me.mnuStatusbar.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnuStatusbar.Size = New System.Drawing.Size(172, 22)
        Me.mnuStatusbar.Text = "Show Status Bar"
        'mnuOnTop
        Me.mnuOnTop.Image = CType(resources.GetObject("mnuOnTop.Image"), System.Drawing.Image)
        Me.mnuOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOnTop.Name = "mnuOnTop"
        Me.mnuOnTop.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.mnuOnTop.Size = New System.Drawing.Size(172, 22)
        Me.mnuOnTop.Text = "Always on Top"
        'mnuPath
        Me.mnuPath.Image = CType(resources.GetObject("mnuPath.Image"), System.Drawing.Image)
        Me.mnuPath.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPath.Name = "mnuPath"
        Me.mnuPath.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.mnuPath.Size = New System.Drawing.Size(172, 22)
        Me.mnuPath.Text = "Project Path"
        'mnuShowTip
        Me.mnuShowTip.Image = CType(resources.GetObject("mnuShowTip.Image"), System.Drawing.Image)
        Me.mnuShowTip.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuShowTip.Name = "mnuShowTip"
        Me.mnuShowTip.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.mnuShowTip.Size = New System.Drawing.Size(172, 22)
        Me.mnuShowTip.Tag = "Tip"
        Me.mnuShowTip.Text = "Tool Tip"
        'mnuOptions
        Me.mnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFOptions, Me.mnuPanelOptions, Me.ToolStripSeparator4, Me.mnuAutoBeam, Me.mnuRemoveTop, Me.mnuRemoveAll, Me.mnuClearAll, Me.mnuClearAllBeam, Me.ToolStripSeparator5, Me.mnuMatch, Me.mnuProperties})
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Size = New System.Drawing.Size(56, 20)
        Me.mnuOptions.Text = "Options"
        'mnuSIFOptions
        Me.mnuSIFOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFTag3SideLevel, Me.mnuSIFTag3Color, Me.ToolStripSeparator17, Me.mnuSIFTAG2, Me.ToolStripSeparator6, Me.mnuSIFTag1})
        Me.mnuSIFOptions.Name = "mnuSIFOptions"
        Me.mnuSIFOptions.Size = New System.Drawing.Size(259, 22)
        Me.mnuSIFOptions.Text = "&SIF Oprions"
        'mnuSIFTag3SideLevel
        Me.mnuSIFTag3SideLevel.Name = "mnuSIFTag3SideLevel"
        Me.mnuSIFTag3SideLevel.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag3SideLevel.Text = "SIF Tag3 = Type + Side + Level"
        'mnuSIFTag3Color
        Me.mnuSIFTag3Color.Checked = True
        Me.mnuSIFTag3Color.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuSIFTag3Color.Name = "mnuSIFTag3Color"
        Me.mnuSIFTag3Color.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag3Color.Text = "SIF Tag3 = Color"
        'ToolStripSeparator17
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(225, 6)
        'mnuSIFTAG2
        Me.mnuSIFTAG2.Name = "mnuSIFTAG2"
        Me.mnuSIFTAG2.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuSIFTAG2.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTAG2.Text = "SIF Tag2"
        'ToolStripSeparator6
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(225, 6)
        'mnuSIFTag1
        Me.mnuSIFTag1.Name = "mnuSIFTag1"
        Me.mnuSIFTag1.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag1.Text = "SIF Tag1"
        'mnuPanelOptions
        Me.mnuPanelOptions.Enabled = False
        Me.mnuPanelOptions.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPanelOptions.Name = "mnuPanelOptions"
        Me.mnuPanelOptions.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuPanelOptions.Size = New System.Drawing.Size(259, 22)
        Me.mnuPanelOptions.Text = "&Panel Options"
        'ToolStripSeparator4
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(256, 6)
        'mnuAutoBeam
        Me.mnuAutoBeam.Checked = True
        Me.mnuAutoBeam.CheckOnClick = True
        Me.mnuAutoBeam.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuAutoBeam.Name = "mnuAutoBeam"
        Me.mnuAutoBeam.Size = New System.Drawing.Size(259, 22)
        Me.mnuAutoBeam.Text = "Automatically Place Beam"
        'mnuRemoveTop
        Me.mnuRemoveTop.Image = CType(resources.GetObject("mnuRemoveTop.Image"), System.Drawing.Image)
        Me.mnuRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveTop.Name = "mnuRemoveTop"
        Me.mnuRemoveTop.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuRemoveTop.Size = New System.Drawing.Size(259, 22)
        Me.mnuRemoveTop.Text = "Remove Top Clamp-On Screen"
        'mnuRemoveAll
        Me.mnuRemoveAll.Image = CType(resources.GetObject("mnuRemoveAll.Image"), System.Drawing.Image)
        Me.mnuRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveAll.Name = "mnuRemoveAll"
        Me.mnuRemoveAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuRemoveAll.Size = New System.Drawing.Size(259, 22)
        Me.mnuRemoveAll.Text = "Remove All Clamp-On Screen"
        'mnuClearAll
        Me.mnuClearAll.Image = CType(resources.GetObject("mnuClearAll.Image"), System.Drawing.Image)
        Me.mnuClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClearAll.Name = "mnuClearAll"
        Me.mnuClearAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuClearAll.Size = New System.Drawing.Size(259, 22)
        Me.mnuClearAll.Text = "Clear All Inset Screen"
        'mnuClearAllBeam
        Me.mnuClearAllBeam.Name = "mnuClearAllBeam"
        Me.mnuClearAllBeam.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.mnuClearAllBeam.Size = New System.Drawing.Size(259, 22)
        Me.mnuClearAllBeam.Text = "Clear All Beam"
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(256, 6)
        'mnuMatch
        Me.mnuMatch.Image = CType(resources.GetObject("mnuMatch.Image"), System.Drawing.Image)
        Me.mnuMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuMatch.Name = "mnuMatch"
        Me.mnuMatch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuMatch.Size = New System.Drawing.Size(259, 22)
        Me.mnuMatch.Text = "Match Inside to Outside"
        Me.mnuMatch.Visible = False
        'mnuProperties
        Me.mnuProperties.Image = CType(resources.GetObject("mnuProperties.Image"), System.Drawing.Image)
        Me.mnuProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuProperties.Name = "mnuProperties"
        Me.mnuProperties.Size = New System.Drawing.Size(259, 22)
        Me.mnuProperties.Text = "Properties"
        'mnuHelp
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(40, 20)
        Me.mnuHelp.Text = "&Help"
        'mnuAbout
        Me.mnuAbout.Image = CType(resources.GetObject("mnuAbout.Image"), System.Drawing.Image)
        Me.mnuAbout.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(164, 22)
        Me.mnuAbout.Text = "&About PanelBuilder"
        'mnuPopupTile
        Me.mnuPopupTile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileColor, Me.mnuCatalogView_Tile, Me.ToolStripSeparator11, Me.mnuInsertTile, Me.mnuDeleteTile, Me.ToolStripSeparator12, Me.mnuChangeSBPower, Me.mnuChangeWhiteboardCnfg, Me.mnuInput, Me.ToolStripSeparator29, Me.mnuTileProperties})
        Me.mnuPopupTile.Name = "mnuPopupTile"
        Me.mnuPopupTile.Size = New System.Drawing.Size(217, 198)
        'mnuTileColor
        Me.mnuTileColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileToDefault, Me.mnuDefaultToTile, Me.ToolStripSeparator28, Me.mnuEditColor})
        Me.mnuTileColor.Image = CType(resources.GetObject("mnuTileColor.Image"), System.Drawing.Image)
        Me.mnuTileColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileColor.Name = "mnuTileColor"
        Me.mnuTileColor.Size = New System.Drawing.Size(216, 22)
        Me.mnuTileColor.Text = "Edit Color"
        'mnuTileToDefault
        Me.mnuTileToDefault.Image = CType(resources.GetObject("mnuTileToDefault.Image"), System.Drawing.Image)
        Me.mnuTileToDefault.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileToDefault.Name = "mnuTileToDefault"
        Me.mnuTileToDefault.Size = New System.Drawing.Size(205, 22)
        Me.mnuTileToDefault.Text = "Set Screen to Default Color"
        'mnuDefaultToTile
        Me.mnuDefaultToTile.Image = CType(resources.GetObject("mnuDefaultToTile.Image"), System.Drawing.Image)
        Me.mnuDefaultToTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDefaultToTile.Name = "mnuDefaultToTile"
        Me.mnuDefaultToTile.Size = New System.Drawing.Size(205, 22)
        Me.mnuDefaultToTile.Text = "Set Default to Screen Color"
        'ToolStripSeparator28
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(202, 6)
        'mnuEditColor
        Me.mnuEditColor.Image = CType(resources.GetObject("mnuEditColor.Image"), System.Drawing.Image)
        Me.mnuEditColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuEditColor.Name = "mnuEditColor"
        Me.mnuEditColor.Size = New System.Drawing.Size(205, 22)
        Me.mnuEditColor.Text = "Edit Color"
        'mnuCatalogView_Tile
        Me.mnuCatalogView_Tile.Image = CType(resources.GetObject("mnuCatalogView_Tile.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Tile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Tile.Name = "mnuCatalogView_Tile"
        Me.mnuCatalogView_Tile.Size = New System.Drawing.Size(216, 22)
        Me.mnuCatalogView_Tile.Text = "Catalog View"
        'ToolStripSeparator11
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(213, 6)
        'mnuInsertTile
        Me.mnuInsertTile.Image = CType(resources.GetObject("mnuInsertTile.Image"), System.Drawing.Image)
        Me.mnuInsertTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuInsertTile.Name = "mnuInsertTile"
        Me.mnuInsertTile.Size = New System.Drawing.Size(216, 22)
        Me.mnuInsertTile.Text = "Copy / Insert"
        'mnuDeleteTile
        Me.mnuDeleteTile.Image = CType(resources.GetObject("mnuDeleteTile.Image"), System.Drawing.Image)
        Me.mnuDeleteTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteTile.Name = "mnuDeleteTile"
        Me.mnuDeleteTile.Size = New System.Drawing.Size(216, 22)
        Me.mnuDeleteTile.Text = "Delete"
        'ToolStripSeparator12
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(213, 6)
        'mnuChangeSBPower
        Me.mnuChangeSBPower.Name = "mnuChangeSBPower"
        Me.mnuChangeSBPower.Size = New System.Drawing.Size(216, 22)
        Me.mnuChangeSBPower.Text = "Change Power && Data Access"
        'mnuChangeWhiteboardCnfg
        Me.mnuChangeWhiteboardCnfg.Name = "mnuChangeWhiteboardCnfg"
        Me.mnuChangeWhiteboardCnfg.Size = New System.Drawing.Size(216, 22)
        Me.mnuChangeWhiteboardCnfg.Text = "Change Screen Configuration"
        'mnuInput
        Me.mnuInput.Name = "mnuInput"
        Me.mnuInput.Size = New System.Drawing.Size(216, 22)
        Me.mnuInput.Text = "Input Special Name"
        Me.mnuInput.Visible = False
        'ToolStripSeparator29
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(213, 6)
        'mnuTileProperties
        Me.mnuTileProperties.Image = CType(resources.GetObject("mnuTileProperties.Image"), System.Drawing.Image)
        Me.mnuTileProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileProperties.Name = "mnuTileProperties"
        Me.mnuTileProperties.Size = New System.Drawing.Size(216, 22)
        Me.mnuTileProperties.Text = "Properties"
        'MnuToolBar
        Me.MnuToolBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnuToolBar.AutoSize = False
        Me.MnuToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.MnuToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.btOpen, Me.btSave, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.btPrintpreview, Me.btPrint, Me.ToolStripSeparator19, Me.btPN, Me.btGraphic, Me.ToolStripSeparator20, Me.btCatalogView, Me.btOnTop, Me.btStatus, Me.btToolTip, Me.ToolStripSeparator21, Me.btHelp, Me.btExit})
        Me.MnuToolBar.Location = New System.Drawing.Point(0, 27)
        Me.MnuToolBar.Name = "MnuToolBar"
        Me.MnuToolBar.Size = New System.Drawing.Size(817, 25)
        Me.MnuToolBar.TabIndex = 146
    End Sub
#End Region

End Class
#End Region
