<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTileOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTileOptions))
        Me.picGlazeDotSolo1 = New System.Windows.Forms.PictureBox
        Me.picGlazeSquareSolo1 = New System.Windows.Forms.PictureBox
        Me.picMetalLargeDot1 = New System.Windows.Forms.PictureBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.picMetalLouvered1 = New System.Windows.Forms.PictureBox
        Me.optPower = New System.Windows.Forms.RadioButton
        Me.optComm = New System.Windows.Forms.RadioButton
        Me.optFrost = New System.Windows.Forms.RadioButton
        Me.picGlazeLouvered1 = New System.Windows.Forms.PictureBox
        Me.grpPower = New System.Windows.Forms.GroupBox
        Me.internationalConfig = New System.Windows.Forms.Panel
        Me.optInternationalPower5 = New System.Windows.Forms.RadioButton
        Me.optInternationalPower1 = New System.Windows.Forms.RadioButton
        Me.optInternationalPower4 = New System.Windows.Forms.RadioButton
        Me.optInternationalPower3 = New System.Windows.Forms.RadioButton
        Me.optInternationalPower2 = New System.Windows.Forms.RadioButton
        Me.powerConfig = New System.Windows.Forms.Panel
        Me.optPower_Comm = New System.Windows.Forms.RadioButton
        Me.optClear = New System.Windows.Forms.RadioButton
        Me.picMetalSquareSolo1 = New System.Windows.Forms.PictureBox
        Me.picMetalDotSolo1 = New System.Windows.Forms.PictureBox
        Me.picDotSolo = New System.Windows.Forms.PictureBox
        Me.picSquareSolo = New System.Windows.Forms.PictureBox
        Me.picLouvered = New System.Windows.Forms.PictureBox
        Me.picLargeDot = New System.Windows.Forms.PictureBox
        Me.grpPattern = New System.Windows.Forms.GroupBox
        Me.optLouveredSolo = New System.Windows.Forms.RadioButton
        Me.optLargeDot = New System.Windows.Forms.RadioButton
        Me.optDotSolo = New System.Windows.Forms.RadioButton
        Me.optSquareSolo = New System.Windows.Forms.RadioButton
        Me.optLouvered = New System.Windows.Forms.RadioButton
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.grpGlazedFinish = New System.Windows.Forms.GroupBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        CType(Me.picGlazeDotSolo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGlazeSquareSolo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMetalLargeDot1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMetalLouvered1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGlazeLouvered1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPower.SuspendLayout()
        Me.internationalConfig.SuspendLayout()
        Me.powerConfig.SuspendLayout()
        CType(Me.picMetalSquareSolo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMetalDotSolo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDotSolo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSquareSolo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLouvered, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLargeDot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPattern.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGlazedFinish.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picGlazeDotSolo1
        '
        Me.picGlazeDotSolo1.Image = CType(resources.GetObject("picGlazeDotSolo1.Image"), System.Drawing.Image)
        Me.picGlazeDotSolo1.Location = New System.Drawing.Point(587, 118)
        Me.picGlazeDotSolo1.Name = "picGlazeDotSolo1"
        Me.picGlazeDotSolo1.Size = New System.Drawing.Size(115, 45)
        Me.picGlazeDotSolo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picGlazeDotSolo1.TabIndex = 25
        Me.picGlazeDotSolo1.TabStop = False
        '
        'picGlazeSquareSolo1
        '
        Me.picGlazeSquareSolo1.Image = CType(resources.GetObject("picGlazeSquareSolo1.Image"), System.Drawing.Image)
        Me.picGlazeSquareSolo1.Location = New System.Drawing.Point(587, 67)
        Me.picGlazeSquareSolo1.Name = "picGlazeSquareSolo1"
        Me.picGlazeSquareSolo1.Size = New System.Drawing.Size(115, 45)
        Me.picGlazeSquareSolo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picGlazeSquareSolo1.TabIndex = 24
        Me.picGlazeSquareSolo1.TabStop = False
        '
        'picMetalLargeDot1
        '
        Me.picMetalLargeDot1.Image = CType(resources.GetObject("picMetalLargeDot1.Image"), System.Drawing.Image)
        Me.picMetalLargeDot1.Location = New System.Drawing.Point(455, 169)
        Me.picMetalLargeDot1.Name = "picMetalLargeDot1"
        Me.picMetalLargeDot1.Size = New System.Drawing.Size(115, 45)
        Me.picMetalLargeDot1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMetalLargeDot1.TabIndex = 22
        Me.picMetalLargeDot1.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(150, 242)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(67, 26)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(46, 242)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(67, 26)
        Me.btnOK.TabIndex = 17
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'picMetalLouvered1
        '
        Me.picMetalLouvered1.Image = CType(resources.GetObject("picMetalLouvered1.Image"), System.Drawing.Image)
        Me.picMetalLouvered1.Location = New System.Drawing.Point(455, 16)
        Me.picMetalLouvered1.Name = "picMetalLouvered1"
        Me.picMetalLouvered1.Size = New System.Drawing.Size(115, 45)
        Me.picMetalLouvered1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMetalLouvered1.TabIndex = 19
        Me.picMetalLouvered1.TabStop = False
        '
        'optPower
        '
        Me.optPower.AutoSize = True
        Me.optPower.Location = New System.Drawing.Point(3, 5)
        Me.optPower.Name = "optPower"
        Me.optPower.Size = New System.Drawing.Size(79, 17)
        Me.optPower.TabIndex = 14
        Me.optPower.TabStop = True
        Me.optPower.Text = "Power Only"
        Me.optPower.UseVisualStyleBackColor = True
        '
        'optComm
        '
        Me.optComm.AutoSize = True
        Me.optComm.Location = New System.Drawing.Point(4, 55)
        Me.optComm.Name = "optComm"
        Me.optComm.Size = New System.Drawing.Size(126, 17)
        Me.optComm.TabIndex = 12
        Me.optComm.TabStop = True
        Me.optComm.Text = "Communications Only"
        Me.optComm.UseVisualStyleBackColor = True
        '
        'optFrost
        '
        Me.optFrost.AutoSize = True
        Me.optFrost.Location = New System.Drawing.Point(136, 84)
        Me.optFrost.Name = "optFrost"
        Me.optFrost.Size = New System.Drawing.Size(48, 17)
        Me.optFrost.TabIndex = 1
        Me.optFrost.TabStop = True
        Me.optFrost.Text = "Frost"
        Me.optFrost.UseVisualStyleBackColor = True
        '
        'picGlazeLouvered1
        '
        Me.picGlazeLouvered1.Image = CType(resources.GetObject("picGlazeLouvered1.Image"), System.Drawing.Image)
        Me.picGlazeLouvered1.Location = New System.Drawing.Point(587, 16)
        Me.picGlazeLouvered1.Name = "picGlazeLouvered1"
        Me.picGlazeLouvered1.Size = New System.Drawing.Size(115, 45)
        Me.picGlazeLouvered1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picGlazeLouvered1.TabIndex = 23
        Me.picGlazeLouvered1.TabStop = False
        '
        'grpPower
        '
        Me.grpPower.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpPower.Controls.Add(Me.internationalConfig)
        Me.grpPower.Controls.Add(Me.powerConfig)
        Me.grpPower.Location = New System.Drawing.Point(9, 7)
        Me.grpPower.Name = "grpPower"
        Me.grpPower.Size = New System.Drawing.Size(249, 201)
        Me.grpPower.TabIndex = 27
        Me.grpPower.TabStop = False
        Me.grpPower.Text = "Power Configurations"
        '
        'internationalConfig
        '
        Me.internationalConfig.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.internationalConfig.Controls.Add(Me.optInternationalPower5)
        Me.internationalConfig.Controls.Add(Me.optInternationalPower1)
        Me.internationalConfig.Controls.Add(Me.optInternationalPower4)
        Me.internationalConfig.Controls.Add(Me.optInternationalPower3)
        Me.internationalConfig.Controls.Add(Me.optInternationalPower2)
        Me.internationalConfig.Location = New System.Drawing.Point(2, 19)
        Me.internationalConfig.Name = "internationalConfig"
        Me.internationalConfig.Size = New System.Drawing.Size(241, 172)
        Me.internationalConfig.TabIndex = 1
        '
        'optInternationalPower5
        '
        Me.optInternationalPower5.AutoSize = True
        Me.optInternationalPower5.Location = New System.Drawing.Point(4, 105)
        Me.optInternationalPower5.Name = "optInternationalPower5"
        Me.optInternationalPower5.Size = New System.Drawing.Size(148, 17)
        Me.optInternationalPower5.TabIndex = 15
        Me.optInternationalPower5.TabStop = True
        Me.optInternationalPower5.Text = "2 Times 2 Power Cut-Outs"
        Me.optInternationalPower5.UseVisualStyleBackColor = True
        '
        'optInternationalPower1
        '
        Me.optInternationalPower1.AutoSize = True
        Me.optInternationalPower1.Location = New System.Drawing.Point(4, 5)
        Me.optInternationalPower1.Name = "optInternationalPower1"
        Me.optInternationalPower1.Size = New System.Drawing.Size(200, 17)
        Me.optInternationalPower1.TabIndex = 14
        Me.optInternationalPower1.TabStop = True
        Me.optInternationalPower1.Text = "4 Power Cut-Out,No Communications"
        Me.optInternationalPower1.UseVisualStyleBackColor = True
        '
        'optInternationalPower4
        '
        Me.optInternationalPower4.AutoSize = True
        Me.optInternationalPower4.Location = New System.Drawing.Point(4, 80)
        Me.optInternationalPower4.Name = "optInternationalPower4"
        Me.optInternationalPower4.Size = New System.Drawing.Size(103, 17)
        Me.optInternationalPower4.TabIndex = 13
        Me.optInternationalPower4.TabStop = True
        Me.optInternationalPower4.Text = "2 Power Cut-Out"
        Me.optInternationalPower4.UseVisualStyleBackColor = True
        '
        'optInternationalPower3
        '
        Me.optInternationalPower3.AutoSize = True
        Me.optInternationalPower3.Location = New System.Drawing.Point(4, 55)
        Me.optInternationalPower3.Name = "optInternationalPower3"
        Me.optInternationalPower3.Size = New System.Drawing.Size(145, 17)
        Me.optInternationalPower3.TabIndex = 12
        Me.optInternationalPower3.TabStop = True
        Me.optInternationalPower3.Text = "1 Communication Cut-Out"
        Me.optInternationalPower3.UseVisualStyleBackColor = True
        '
        'optInternationalPower2
        '
        Me.optInternationalPower2.AutoSize = True
        Me.optInternationalPower2.Location = New System.Drawing.Point(4, 30)
        Me.optInternationalPower2.Name = "optInternationalPower2"
        Me.optInternationalPower2.Size = New System.Drawing.Size(229, 17)
        Me.optInternationalPower2.TabIndex = 11
        Me.optInternationalPower2.TabStop = True
        Me.optInternationalPower2.Text = "4 Power Cut-Out, 1 Communication Cut-Out"
        Me.optInternationalPower2.UseVisualStyleBackColor = True
        '
        'powerConfig
        '
        Me.powerConfig.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.powerConfig.Controls.Add(Me.optPower)
        Me.powerConfig.Controls.Add(Me.optComm)
        Me.powerConfig.Controls.Add(Me.optPower_Comm)
        Me.powerConfig.Location = New System.Drawing.Point(2, 19)
        Me.powerConfig.Name = "powerConfig"
        Me.powerConfig.Size = New System.Drawing.Size(233, 172)
        Me.powerConfig.TabIndex = 0
        '
        'optPower_Comm
        '
        Me.optPower_Comm.AutoSize = True
        Me.optPower_Comm.Location = New System.Drawing.Point(4, 30)
        Me.optPower_Comm.Name = "optPower_Comm"
        Me.optPower_Comm.Size = New System.Drawing.Size(156, 17)
        Me.optPower_Comm.TabIndex = 11
        Me.optPower_Comm.TabStop = True
        Me.optPower_Comm.Text = "Power and Communications"
        Me.optPower_Comm.UseVisualStyleBackColor = True
        '
        'optClear
        '
        Me.optClear.AutoSize = True
        Me.optClear.Location = New System.Drawing.Point(136, 33)
        Me.optClear.Name = "optClear"
        Me.optClear.Size = New System.Drawing.Size(49, 17)
        Me.optClear.TabIndex = 0
        Me.optClear.TabStop = True
        Me.optClear.Text = "Clear"
        Me.optClear.UseVisualStyleBackColor = True
        '
        'picMetalSquareSolo1
        '
        Me.picMetalSquareSolo1.Image = CType(resources.GetObject("picMetalSquareSolo1.Image"), System.Drawing.Image)
        Me.picMetalSquareSolo1.Location = New System.Drawing.Point(455, 118)
        Me.picMetalSquareSolo1.Name = "picMetalSquareSolo1"
        Me.picMetalSquareSolo1.Size = New System.Drawing.Size(115, 45)
        Me.picMetalSquareSolo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMetalSquareSolo1.TabIndex = 21
        Me.picMetalSquareSolo1.TabStop = False
        '
        'picMetalDotSolo1
        '
        Me.picMetalDotSolo1.Image = CType(resources.GetObject("picMetalDotSolo1.Image"), System.Drawing.Image)
        Me.picMetalDotSolo1.Location = New System.Drawing.Point(455, 67)
        Me.picMetalDotSolo1.Name = "picMetalDotSolo1"
        Me.picMetalDotSolo1.Size = New System.Drawing.Size(115, 45)
        Me.picMetalDotSolo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMetalDotSolo1.TabIndex = 20
        Me.picMetalDotSolo1.TabStop = False
        '
        'picDotSolo
        '
        Me.picDotSolo.Image = CType(resources.GetObject("picDotSolo.Image"), System.Drawing.Image)
        Me.picDotSolo.Location = New System.Drawing.Point(11, 121)
        Me.picDotSolo.Name = "picDotSolo"
        Me.picDotSolo.Size = New System.Drawing.Size(115, 45)
        Me.picDotSolo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picDotSolo.TabIndex = 5
        Me.picDotSolo.TabStop = False
        '
        'picSquareSolo
        '
        Me.picSquareSolo.Image = CType(resources.GetObject("picSquareSolo.Image"), System.Drawing.Image)
        Me.picSquareSolo.Location = New System.Drawing.Point(11, 70)
        Me.picSquareSolo.Name = "picSquareSolo"
        Me.picSquareSolo.Size = New System.Drawing.Size(115, 45)
        Me.picSquareSolo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSquareSolo.TabIndex = 4
        Me.picSquareSolo.TabStop = False
        '
        'picLouvered
        '
        Me.picLouvered.Image = CType(resources.GetObject("picLouvered.Image"), System.Drawing.Image)
        Me.picLouvered.Location = New System.Drawing.Point(11, 19)
        Me.picLouvered.Name = "picLouvered"
        Me.picLouvered.Size = New System.Drawing.Size(115, 45)
        Me.picLouvered.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLouvered.TabIndex = 3
        Me.picLouvered.TabStop = False
        '
        'picLargeDot
        '
        Me.picLargeDot.Image = CType(resources.GetObject("picLargeDot.Image"), System.Drawing.Image)
        Me.picLargeDot.Location = New System.Drawing.Point(11, 172)
        Me.picLargeDot.Name = "picLargeDot"
        Me.picLargeDot.Size = New System.Drawing.Size(115, 45)
        Me.picLargeDot.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLargeDot.TabIndex = 9
        Me.picLargeDot.TabStop = False
        '
        'grpPattern
        '
        Me.grpPattern.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpPattern.Controls.Add(Me.optLouveredSolo)
        Me.grpPattern.Controls.Add(Me.picLargeDot)
        Me.grpPattern.Controls.Add(Me.picDotSolo)
        Me.grpPattern.Controls.Add(Me.picSquareSolo)
        Me.grpPattern.Controls.Add(Me.picLouvered)
        Me.grpPattern.Controls.Add(Me.optLargeDot)
        Me.grpPattern.Controls.Add(Me.optDotSolo)
        Me.grpPattern.Controls.Add(Me.optSquareSolo)
        Me.grpPattern.Controls.Add(Me.optLouvered)
        Me.grpPattern.Location = New System.Drawing.Point(9, 7)
        Me.grpPattern.Name = "grpPattern"
        Me.grpPattern.Size = New System.Drawing.Size(249, 229)
        Me.grpPattern.TabIndex = 16
        Me.grpPattern.TabStop = False
        Me.grpPattern.Text = "Architectural Glazing Patterns"
        '
        'optLouveredSolo
        '
        Me.optLouveredSolo.AutoSize = True
        Me.optLouveredSolo.Location = New System.Drawing.Point(136, 33)
        Me.optLouveredSolo.Name = "optLouveredSolo"
        Me.optLouveredSolo.Size = New System.Drawing.Size(70, 17)
        Me.optLouveredSolo.TabIndex = 10
        Me.optLouveredSolo.TabStop = True
        Me.optLouveredSolo.Text = "Louvered"
        Me.optLouveredSolo.UseVisualStyleBackColor = True
        '
        'optLargeDot
        '
        Me.optLargeDot.AutoSize = True
        Me.optLargeDot.Location = New System.Drawing.Point(136, 186)
        Me.optLargeDot.Name = "optLargeDot"
        Me.optLargeDot.Size = New System.Drawing.Size(72, 17)
        Me.optLargeDot.TabIndex = 3
        Me.optLargeDot.TabStop = True
        Me.optLargeDot.Text = "Large Dot"
        Me.optLargeDot.UseVisualStyleBackColor = True
        '
        'optDotSolo
        '
        Me.optDotSolo.AutoSize = True
        Me.optDotSolo.Location = New System.Drawing.Point(136, 135)
        Me.optDotSolo.Name = "optDotSolo"
        Me.optDotSolo.Size = New System.Drawing.Size(66, 17)
        Me.optDotSolo.TabIndex = 2
        Me.optDotSolo.TabStop = True
        Me.optDotSolo.Text = "Dot Solo"
        Me.optDotSolo.UseVisualStyleBackColor = True
        '
        'optSquareSolo
        '
        Me.optSquareSolo.AutoSize = True
        Me.optSquareSolo.Location = New System.Drawing.Point(136, 84)
        Me.optSquareSolo.Name = "optSquareSolo"
        Me.optSquareSolo.Size = New System.Drawing.Size(83, 17)
        Me.optSquareSolo.TabIndex = 1
        Me.optSquareSolo.TabStop = True
        Me.optSquareSolo.Text = "Square Solo"
        Me.optSquareSolo.UseVisualStyleBackColor = True
        '
        'optLouvered
        '
        Me.optLouvered.AutoSize = True
        Me.optLouvered.Location = New System.Drawing.Point(136, 33)
        Me.optLouvered.Name = "optLouvered"
        Me.optLouvered.Size = New System.Drawing.Size(70, 17)
        Me.optLouvered.TabIndex = 0
        Me.optLouvered.TabStop = True
        Me.optLouvered.Text = "Louvered"
        Me.optLouvered.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(11, 70)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(115, 45)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'grpGlazedFinish
        '
        Me.grpGlazedFinish.Controls.Add(Me.PictureBox3)
        Me.grpGlazedFinish.Controls.Add(Me.PictureBox4)
        Me.grpGlazedFinish.Controls.Add(Me.optFrost)
        Me.grpGlazedFinish.Controls.Add(Me.optClear)
        Me.grpGlazedFinish.Location = New System.Drawing.Point(9, 7)
        Me.grpGlazedFinish.Name = "grpGlazedFinish"
        Me.grpGlazedFinish.Size = New System.Drawing.Size(230, 120)
        Me.grpGlazedFinish.TabIndex = 26
        Me.grpGlazedFinish.TabStop = False
        Me.grpGlazedFinish.Text = "Glazing Finish"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(11, 19)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(115, 45)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'frmTileOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(264, 280)
        Me.Controls.Add(Me.picGlazeDotSolo1)
        Me.Controls.Add(Me.picGlazeSquareSolo1)
        Me.Controls.Add(Me.picMetalLargeDot1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.picMetalLouvered1)
        Me.Controls.Add(Me.picGlazeLouvered1)
        Me.Controls.Add(Me.grpPower)
        Me.Controls.Add(Me.picMetalSquareSolo1)
        Me.Controls.Add(Me.picMetalDotSolo1)
        Me.Controls.Add(Me.grpPattern)
        Me.Controls.Add(Me.grpGlazedFinish)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTileOptions"
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Element Options"
        Me.TopMost = True
        CType(Me.picGlazeDotSolo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGlazeSquareSolo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMetalLargeDot1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMetalLouvered1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGlazeLouvered1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPower.ResumeLayout(False)
        Me.internationalConfig.ResumeLayout(False)
        Me.internationalConfig.PerformLayout()
        Me.powerConfig.ResumeLayout(False)
        Me.powerConfig.PerformLayout()
        CType(Me.picMetalSquareSolo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMetalDotSolo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDotSolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSquareSolo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLouvered, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLargeDot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPattern.ResumeLayout(False)
        Me.grpPattern.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGlazedFinish.ResumeLayout(False)
        Me.grpGlazedFinish.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picGlazeDotSolo1 As System.Windows.Forms.PictureBox
    Friend WithEvents picGlazeSquareSolo1 As System.Windows.Forms.PictureBox
    Friend WithEvents picMetalLargeDot1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents picMetalLouvered1 As System.Windows.Forms.PictureBox
    Friend WithEvents optPower As System.Windows.Forms.RadioButton
    Friend WithEvents optComm As System.Windows.Forms.RadioButton
    Friend WithEvents optFrost As System.Windows.Forms.RadioButton
    Friend WithEvents picGlazeLouvered1 As System.Windows.Forms.PictureBox
    Friend WithEvents grpPower As System.Windows.Forms.GroupBox
    Friend WithEvents internationalConfig As System.Windows.Forms.Panel
    Friend WithEvents optInternationalPower5 As System.Windows.Forms.RadioButton
    Friend WithEvents optInternationalPower1 As System.Windows.Forms.RadioButton
    Friend WithEvents optInternationalPower4 As System.Windows.Forms.RadioButton
    Friend WithEvents optInternationalPower3 As System.Windows.Forms.RadioButton
    Friend WithEvents optInternationalPower2 As System.Windows.Forms.RadioButton
    Friend WithEvents powerConfig As System.Windows.Forms.Panel
    Friend WithEvents optPower_Comm As System.Windows.Forms.RadioButton
    Friend WithEvents optClear As System.Windows.Forms.RadioButton
    Friend WithEvents picMetalSquareSolo1 As System.Windows.Forms.PictureBox
    Friend WithEvents picMetalDotSolo1 As System.Windows.Forms.PictureBox
    Friend WithEvents picDotSolo As System.Windows.Forms.PictureBox
    Friend WithEvents picSquareSolo As System.Windows.Forms.PictureBox
    Friend WithEvents picLouvered As System.Windows.Forms.PictureBox
    Friend WithEvents picLargeDot As System.Windows.Forms.PictureBox
    Friend WithEvents grpPattern As System.Windows.Forms.GroupBox
    Friend WithEvents optLouveredSolo As System.Windows.Forms.RadioButton
    Friend WithEvents optLargeDot As System.Windows.Forms.RadioButton
    Friend WithEvents optDotSolo As System.Windows.Forms.RadioButton
    Friend WithEvents optSquareSolo As System.Windows.Forms.RadioButton
    Friend WithEvents optLouvered As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents grpGlazedFinish As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
End Class
