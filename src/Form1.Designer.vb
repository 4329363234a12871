<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.DOF = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DOFBLUR = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DDOF_ON = New System.Windows.Forms.RadioButton()
        Me.DDOF_OFF = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.HQDOF = New System.Windows.Forms.RadioButton()
        Me.LQDOF = New System.Windows.Forms.RadioButton()
        Me.Bloom = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LF_ON = New System.Windows.Forms.RadioButton()
        Me.LF_OFF = New System.Windows.Forms.RadioButton()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Color = New System.Windows.Forms.TabPage()
        Me.Exposure = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Contrast = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Saturation = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TONEMAP_ON = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Perf = New System.Windows.Forms.TabPage()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.NOAA = New System.Windows.Forms.RadioButton()
        Me.SMAA = New System.Windows.Forms.RadioButton()
        Me.FXAA = New System.Windows.Forms.RadioButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.SHADOWMID = New System.Windows.Forms.RadioButton()
        Me.SHADOWHI = New System.Windows.Forms.RadioButton()
        Me.SHADOWLOW = New System.Windows.Forms.RadioButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.SSAOHI = New System.Windows.Forms.RadioButton()
        Me.SSAOULTRA = New System.Windows.Forms.RadioButton()
        Me.SSAOMID = New System.Windows.Forms.RadioButton()
        Me.SSAOLOW = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.SSAO_OFF = New System.Windows.Forms.RadioButton()
        Me.SSAO_ON = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.MBGRAINY = New System.Windows.Forms.RadioButton()
        Me.MBNORMAL = New System.Windows.Forms.RadioButton()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.BLACKOFF = New System.Windows.Forms.RadioButton()
        Me.BLACKON = New System.Windows.Forms.RadioButton()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.SHARPOFF = New System.Windows.Forms.RadioButton()
        Me.SHARPON = New System.Windows.Forms.RadioButton()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.FILMOFF = New System.Windows.Forms.RadioButton()
        Me.FILMON = New System.Windows.Forms.RadioButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CYCLIC_ON = New System.Windows.Forms.RadioButton()
        Me.CYCLIC_OFF = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.DOF.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DOFBLUR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Bloom.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Color.SuspendLayout()
        CType(Me.Exposure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Contrast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Saturation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Perf.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RadioButton1.Location = New System.Drawing.Point(146, 18)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(37, 16)
        Me.RadioButton1.TabIndex = 13
        Me.RadioButton1.Text = "On"
        Me.RadioButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RadioButton2.Location = New System.Drawing.Point(220, 18)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(37, 16)
        Me.RadioButton2.TabIndex = 14
        Me.RadioButton2.Text = "Off"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TabControl1.Controls.Add(Me.DOF)
        Me.TabControl1.Controls.Add(Me.Bloom)
        Me.TabControl1.Controls.Add(Me.Color)
        Me.TabControl1.Controls.Add(Me.Perf)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(93, 20)
        Me.TabControl1.Location = New System.Drawing.Point(13, 140)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(10, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(416, 390)
        Me.TabControl1.TabIndex = 16
        '
        'DOF
        '
        Me.DOF.Controls.Add(Me.Label3)
        Me.DOF.Controls.Add(Me.Label2)
        Me.DOF.Controls.Add(Me.PictureBox2)
        Me.DOF.Controls.Add(Me.Label1)
        Me.DOF.Controls.Add(Me.GroupBox1)
        Me.DOF.Controls.Add(Me.GroupBox2)
        Me.DOF.Controls.Add(Me.GroupBox3)
        Me.DOF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOF.Location = New System.Drawing.Point(4, 24)
        Me.DOF.Name = "DOF"
        Me.DOF.Padding = New System.Windows.Forms.Padding(3)
        Me.DOF.Size = New System.Drawing.Size(408, 362)
        Me.DOF.TabIndex = 0
        Me.DOF.Text = "Depth of field"
        Me.DOF.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(6, 237)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(396, 75)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Normal quality doesn't eat so much performance." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "It's the recommended" & _
            " one" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "High quality looks very" & _
            " nice and smoother but costs performance." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Recommended f" & _
            "or screenshots and movies"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(6, 148)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(396, 46)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Enable the Dynamic depth of field" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Means that it auto-foc" & _
            "uses on objects" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Great for doing pictures or for some" & _
            " machinimas"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.ErrorImage = Nothing
        Me.PictureBox2.Image = My.Resources.Resources._420610_360133070687846_198351220199366_1150859_1742111581_n
        Me.PictureBox2.Location = New System.Drawing.Point(6, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(183, 103)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 16
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(195, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(210, 103)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "It creates a blur in function of the depth, like a camera." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "It can be dy" & _
            "namic (focuses where the player looks at)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or static (background a" & _
            "nd foreground blurred)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox1.Controls.Add(Me.DOFBLUR)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 105)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(396, 40)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        '
        'DOFBLUR
        '
        Me.DOFBLUR.DecimalPlaces = 1
        Me.DOFBLUR.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.DOFBLUR.Location = New System.Drawing.Point(349, 13)
        Me.DOFBLUR.Maximum = New Decimal(New Integer() {8, 0, 0, 65536})
        Me.DOFBLUR.Minimum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.DOFBLUR.Name = "DOFBLUR"
        Me.DOFBLUR.ReadOnly = True
        Me.DOFBLUR.Size = New System.Drawing.Size(41, 22)
        Me.DOFBLUR.TabIndex = 11
        Me.DOFBLUR.Value = New Decimal(New Integer() {4, 0, 0, 65536})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label7.Location = New System.Drawing.Point(283, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 12)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Blur Amount :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DDOF_ON)
        Me.GroupBox2.Controls.Add(Me.DDOF_OFF)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 190)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(392, 44)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        '
        'DDOF_ON
        '
        Me.DDOF_ON.AutoSize = True
        Me.DDOF_ON.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.DDOF_ON.Location = New System.Drawing.Point(146, 16)
        Me.DDOF_ON.Name = "DDOF_ON"
        Me.DDOF_ON.Size = New System.Drawing.Size(37, 16)
        Me.DDOF_ON.TabIndex = 18
        Me.DDOF_ON.Text = "On"
        Me.DDOF_ON.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DDOF_ON.UseVisualStyleBackColor = True
        '
        'DDOF_OFF
        '
        Me.DDOF_OFF.AutoSize = True
        Me.DDOF_OFF.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.DDOF_OFF.Location = New System.Drawing.Point(220, 16)
        Me.DDOF_OFF.Name = "DDOF_OFF"
        Me.DDOF_OFF.Size = New System.Drawing.Size(37, 16)
        Me.DDOF_OFF.TabIndex = 17
        Me.DDOF_OFF.Text = "Off"
        Me.DDOF_OFF.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.HQDOF)
        Me.GroupBox3.Controls.Add(Me.LQDOF)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 312)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(392, 44)
        Me.GroupBox3.TabIndex = 25
        Me.GroupBox3.TabStop = False
        '
        'HQDOF
        '
        Me.HQDOF.AutoSize = True
        Me.HQDOF.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.HQDOF.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.HQDOF.Location = New System.Drawing.Point(119, 10)
        Me.HQDOF.Name = "HQDOF"
        Me.HQDOF.Size = New System.Drawing.Size(65, 29)
        Me.HQDOF.TabIndex = 20
        Me.HQDOF.Text = "High Quality"
        Me.HQDOF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HQDOF.UseVisualStyleBackColor = True
        '
        'LQDOF
        '
        Me.LQDOF.AutoSize = True
        Me.LQDOF.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LQDOF.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.LQDOF.Location = New System.Drawing.Point(190, 9)
        Me.LQDOF.Name = "LQDOF"
        Me.LQDOF.Size = New System.Drawing.Size(76, 29)
        Me.LQDOF.TabIndex = 19
        Me.LQDOF.Text = "Normal Quality"
        Me.LQDOF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LQDOF.UseVisualStyleBackColor = True
        '
        'Bloom
        '
        Me.Bloom.Controls.Add(Me.Label8)
        Me.Bloom.Controls.Add(Me.NumericUpDown1)
        Me.Bloom.Controls.Add(Me.Label5)
        Me.Bloom.Controls.Add(Me.Label4)
        Me.Bloom.Controls.Add(Me.GroupBox4)
        Me.Bloom.Controls.Add(Me.PictureBox3)
        Me.Bloom.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bloom.Location = New System.Drawing.Point(4, 24)
        Me.Bloom.Name = "Bloom"
        Me.Bloom.Padding = New System.Windows.Forms.Padding(3)
        Me.Bloom.Size = New System.Drawing.Size(408, 362)
        Me.Bloom.TabIndex = 1
        Me.Bloom.Text = "Bloom"
        Me.Bloom.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Location = New System.Drawing.Point(121, 224)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(172, 56)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Global value controlling the bloom, also linked to the lens flare amount"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown1.Location = New System.Drawing.Point(185, 289)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(46, 22)
        Me.NumericUpDown1.TabIndex = 10
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(185, 210)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 14)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Bloom"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(175, 159)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 14)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Lens flare"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LF_ON)
        Me.GroupBox4.Controls.Add(Me.LF_OFF)
        Me.GroupBox4.Location = New System.Drawing.Point(124, 171)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(170, 36)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        '
        'LF_ON
        '
        Me.LF_ON.AutoSize = True
        Me.LF_ON.Location = New System.Drawing.Point(21, 13)
        Me.LF_ON.Name = "LF_ON"
        Me.LF_ON.Size = New System.Drawing.Size(41, 18)
        Me.LF_ON.TabIndex = 23
        Me.LF_ON.TabStop = True
        Me.LF_ON.Text = "On"
        Me.LF_ON.UseVisualStyleBackColor = True
        '
        'LF_OFF
        '
        Me.LF_OFF.AutoSize = True
        Me.LF_OFF.Location = New System.Drawing.Point(109, 12)
        Me.LF_OFF.Name = "LF_OFF"
        Me.LF_OFF.Size = New System.Drawing.Size(42, 18)
        Me.LF_OFF.TabIndex = 1
        Me.LF_OFF.TabStop = True
        Me.LF_OFF.Text = "Off"
        Me.LF_OFF.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.ErrorImage = Nothing
        Me.PictureBox3.Image = My.Resources.Resources._421864_359878364046650_198351220199366_1149951_795719425_n
        Me.PictureBox3.Location = New System.Drawing.Point(124, 11)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(169, 145)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Color
        '
        Me.Color.Controls.Add(Me.Exposure)
        Me.Color.Controls.Add(Me.Label11)
        Me.Color.Controls.Add(Me.Label10)
        Me.Color.Controls.Add(Me.Contrast)
        Me.Color.Controls.Add(Me.Label9)
        Me.Color.Controls.Add(Me.Saturation)
        Me.Color.Controls.Add(Me.GroupBox5)
        Me.Color.Controls.Add(Me.Label12)
        Me.Color.Controls.Add(Me.PictureBox5)
        Me.Color.Controls.Add(Me.PictureBox4)
        Me.Color.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color.Location = New System.Drawing.Point(4, 24)
        Me.Color.Name = "Color"
        Me.Color.Size = New System.Drawing.Size(408, 362)
        Me.Color.TabIndex = 2
        Me.Color.Text = "Color & Image"
        Me.Color.UseVisualStyleBackColor = True
        '
        'Exposure
        '
        Me.Exposure.DecimalPlaces = 2
        Me.Exposure.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Exposure.Location = New System.Drawing.Point(251, 220)
        Me.Exposure.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Exposure.Name = "Exposure"
        Me.Exposure.ReadOnly = True
        Me.Exposure.Size = New System.Drawing.Size(46, 22)
        Me.Exposure.TabIndex = 21
        Me.Exposure.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 222)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(155, 19)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Exposure (Brightness)"
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Location = New System.Drawing.Point(220, 105)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(185, 88)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Contrast Boost " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Default contrast" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = 2x Co" & _
            "ntrast"
        '
        'Contrast
        '
        Me.Contrast.DecimalPlaces = 2
        Me.Contrast.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.Contrast.Location = New System.Drawing.Point(159, 135)
        Me.Contrast.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Contrast.Name = "Contrast"
        Me.Contrast.ReadOnly = True
        Me.Contrast.Size = New System.Drawing.Size(46, 22)
        Me.Contrast.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(220, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 58)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Saturation value " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = Black & white image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = N" & _
            "ormal colors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 = Over-saturated colors"
        '
        'Saturation
        '
        Me.Saturation.DecimalPlaces = 2
        Me.Saturation.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Saturation.Location = New System.Drawing.Point(159, 35)
        Me.Saturation.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Saturation.Name = "Saturation"
        Me.Saturation.ReadOnly = True
        Me.Saturation.Size = New System.Drawing.Size(46, 22)
        Me.Saturation.TabIndex = 13
        Me.Saturation.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TONEMAP_ON)
        Me.GroupBox5.Controls.Add(Me.RadioButton7)
        Me.GroupBox5.Location = New System.Drawing.Point(163, 248)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(232, 46)
        Me.GroupBox5.TabIndex = 27
        Me.GroupBox5.TabStop = False
        '
        'TONEMAP_ON
        '
        Me.TONEMAP_ON.AutoSize = True
        Me.TONEMAP_ON.Location = New System.Drawing.Point(14, 18)
        Me.TONEMAP_ON.Name = "TONEMAP_ON"
        Me.TONEMAP_ON.Size = New System.Drawing.Size(68, 18)
        Me.TONEMAP_ON.TabIndex = 2
        Me.TONEMAP_ON.TabStop = True
        Me.TONEMAP_ON.Text = "Enabled"
        Me.TONEMAP_ON.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(95, 18)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(139, 18)
        Me.RadioButton7.TabIndex = 22
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Disabled (By Default)"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 265)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(155, 19)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "Filmic Tonemapping"
        '
        'PictureBox5
        '
        Me.PictureBox5.ErrorImage = Nothing
        Me.PictureBox5.Image = My.Resources.Resources._413083_360111407356679_198351220199366_1150800_372817173_o2
        Me.PictureBox5.Location = New System.Drawing.Point(19, 114)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(124, 65)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 15
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = My.Resources.Resources._426725_360111407356679_198351220199366_1150800_372817173_n
        Me.PictureBox4.Location = New System.Drawing.Point(19, 13)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(124, 65)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'Perf
        '
        Me.Perf.Controls.Add(Me.Label20)
        Me.Perf.Controls.Add(Me.GroupBox9)
        Me.Perf.Controls.Add(Me.Label19)
        Me.Perf.Controls.Add(Me.GroupBox8)
        Me.Perf.Controls.Add(Me.Label18)
        Me.Perf.Controls.Add(Me.GroupBox7)
        Me.Perf.Controls.Add(Me.Label17)
        Me.Perf.Controls.Add(Me.SSAO_OFF)
        Me.Perf.Controls.Add(Me.SSAO_ON)
        Me.Perf.Controls.Add(Me.Label16)
        Me.Perf.Controls.Add(Me.Label15)
        Me.Perf.Controls.Add(Me.PictureBox6)
        Me.Perf.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Perf.Location = New System.Drawing.Point(4, 24)
        Me.Perf.Name = "Perf"
        Me.Perf.Size = New System.Drawing.Size(408, 362)
        Me.Perf.TabIndex = 3
        Me.Perf.Text = "Performance"
        Me.Perf.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(89, 327)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(219, 24)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "FXAA provides the best overall AA but is blurry" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SMAA is only 1x but g" & _
            "ives a sharper image"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.NOAA)
        Me.GroupBox9.Controls.Add(Me.SMAA)
        Me.GroupBox9.Controls.Add(Me.FXAA)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(106, 276)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(287, 43)
        Me.GroupBox9.TabIndex = 13
        Me.GroupBox9.TabStop = False
        '
        'NOAA
        '
        Me.NOAA.AutoSize = True
        Me.NOAA.Location = New System.Drawing.Point(224, 15)
        Me.NOAA.Name = "NOAA"
        Me.NOAA.Size = New System.Drawing.Size(60, 18)
        Me.NOAA.TabIndex = 8
        Me.NOAA.TabStop = True
        Me.NOAA.Text = "No AA"
        Me.NOAA.UseVisualStyleBackColor = True
        '
        'SMAA
        '
        Me.SMAA.AutoSize = True
        Me.SMAA.Location = New System.Drawing.Point(69, 15)
        Me.SMAA.Name = "SMAA"
        Me.SMAA.Size = New System.Drawing.Size(153, 18)
        Me.SMAA.TabIndex = 7
        Me.SMAA.TabStop = True
        Me.SMAA.Text = "SMAA (Recommended)"
        Me.SMAA.UseVisualStyleBackColor = True
        '
        'FXAA
        '
        Me.FXAA.AutoSize = True
        Me.FXAA.Location = New System.Drawing.Point(6, 15)
        Me.FXAA.Name = "FXAA"
        Me.FXAA.Size = New System.Drawing.Size(54, 18)
        Me.FXAA.TabIndex = 4
        Me.FXAA.TabStop = True
        Me.FXAA.Text = "FXAA"
        Me.FXAA.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(10, 291)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 14)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "Anti-Aliasing"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.SHADOWMID)
        Me.GroupBox8.Controls.Add(Me.SHADOWHI)
        Me.GroupBox8.Controls.Add(Me.SHADOWLOW)
        Me.GroupBox8.Location = New System.Drawing.Point(152, 214)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(241, 43)
        Me.GroupBox8.TabIndex = 11
        Me.GroupBox8.TabStop = False
        '
        'SHADOWMID
        '
        Me.SHADOWMID.AutoSize = True
        Me.SHADOWMID.Location = New System.Drawing.Point(84, 15)
        Me.SHADOWMID.Name = "SHADOWMID"
        Me.SHADOWMID.Size = New System.Drawing.Size(67, 18)
        Me.SHADOWMID.TabIndex = 7
        Me.SHADOWMID.TabStop = True
        Me.SHADOWMID.Text = "Medium"
        Me.SHADOWMID.UseVisualStyleBackColor = True
        '
        'SHADOWHI
        '
        Me.SHADOWHI.AutoSize = True
        Me.SHADOWHI.Location = New System.Drawing.Point(167, 15)
        Me.SHADOWHI.Name = "SHADOWHI"
        Me.SHADOWHI.Size = New System.Drawing.Size(49, 18)
        Me.SHADOWHI.TabIndex = 6
        Me.SHADOWHI.TabStop = True
        Me.SHADOWHI.Text = "High"
        Me.SHADOWHI.UseVisualStyleBackColor = True
        '
        'SHADOWLOW
        '
        Me.SHADOWLOW.AutoSize = True
        Me.SHADOWLOW.Location = New System.Drawing.Point(23, 15)
        Me.SHADOWLOW.Name = "SHADOWLOW"
        Me.SHADOWLOW.Size = New System.Drawing.Size(48, 18)
        Me.SHADOWLOW.TabIndex = 4
        Me.SHADOWLOW.TabStop = True
        Me.SHADOWLOW.Text = "Low"
        Me.SHADOWLOW.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(10, 231)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(136, 14)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Shadow filter quality"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.SSAOHI)
        Me.GroupBox7.Controls.Add(Me.SSAOULTRA)
        Me.GroupBox7.Controls.Add(Me.SSAOMID)
        Me.GroupBox7.Controls.Add(Me.SSAOLOW)
        Me.GroupBox7.Location = New System.Drawing.Point(106, 151)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(289, 46)
        Me.GroupBox7.TabIndex = 10
        Me.GroupBox7.TabStop = False
        '
        'SSAOHI
        '
        Me.SSAOHI.AutoSize = True
        Me.SSAOHI.Location = New System.Drawing.Point(142, 18)
        Me.SSAOHI.Name = "SSAOHI"
        Me.SSAOHI.Size = New System.Drawing.Size(49, 18)
        Me.SSAOHI.TabIndex = 6
        Me.SSAOHI.TabStop = True
        Me.SSAOHI.Text = "High"
        Me.SSAOHI.UseVisualStyleBackColor = True
        '
        'SSAOULTRA
        '
        Me.SSAOULTRA.AutoSize = True
        Me.SSAOULTRA.ForeColor = System.Drawing.Color.Red
        Me.SSAOULTRA.Location = New System.Drawing.Point(197, 18)
        Me.SSAOULTRA.Name = "SSAOULTRA"
        Me.SSAOULTRA.Size = New System.Drawing.Size(90, 18)
        Me.SSAOULTRA.TabIndex = 5
        Me.SSAOULTRA.TabStop = True
        Me.SSAOULTRA.Text = "ULTRAHIGH"
        Me.SSAOULTRA.UseVisualStyleBackColor = True
        '
        'SSAOMID
        '
        Me.SSAOMID.AutoSize = True
        Me.SSAOMID.Location = New System.Drawing.Point(69, 18)
        Me.SSAOMID.Name = "SSAOMID"
        Me.SSAOMID.Size = New System.Drawing.Size(67, 18)
        Me.SSAOMID.TabIndex = 4
        Me.SSAOMID.TabStop = True
        Me.SSAOMID.Text = "Medium"
        Me.SSAOMID.UseVisualStyleBackColor = True
        '
        'SSAOLOW
        '
        Me.SSAOLOW.AutoSize = True
        Me.SSAOLOW.Location = New System.Drawing.Point(15, 18)
        Me.SSAOLOW.Name = "SSAOLOW"
        Me.SSAOLOW.Size = New System.Drawing.Size(48, 18)
        Me.SSAOLOW.TabIndex = 3
        Me.SSAOLOW.TabStop = True
        Me.SSAOLOW.Text = "Low"
        Me.SSAOLOW.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(10, 173)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 14)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "SSAO Quality"
        '
        'SSAO_OFF
        '
        Me.SSAO_OFF.AutoSize = True
        Me.SSAO_OFF.Location = New System.Drawing.Point(303, 134)
        Me.SSAO_OFF.Name = "SSAO_OFF"
        Me.SSAO_OFF.Size = New System.Drawing.Size(42, 18)
        Me.SSAO_OFF.TabIndex = 8
        Me.SSAO_OFF.Text = "Off"
        Me.SSAO_OFF.UseVisualStyleBackColor = True
        '
        'SSAO_ON
        '
        Me.SSAO_ON.AutoSize = True
        Me.SSAO_ON.Checked = True
        Me.SSAO_ON.Location = New System.Drawing.Point(236, 134)
        Me.SSAO_ON.Name = "SSAO_ON"
        Me.SSAO_ON.Size = New System.Drawing.Size(41, 18)
        Me.SSAO_ON.TabIndex = 7
        Me.SSAO_ON.TabStop = True
        Me.SSAO_ON.Text = "On"
        Me.SSAO_ON.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(201, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(192, 108)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Adds shadow contacts on objects and also color bouncing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This f" & _
            "eature requires a good graphic card" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "It is enabled by default an" & _
            "d works (for the moment) only on 1.0.3.0 to 1.0.0.4 patches"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(53, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(315, 14)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Screen Space Ambient Occlusion/Indirect Lighting"
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.ErrorImage = Nothing
        Me.PictureBox6.Image = My.Resources.Resources.ssao_stairs_on
        Me.PictureBox6.Location = New System.Drawing.Point(10, 32)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(175, 120)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.GroupBox11)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(408, 362)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "Options"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label25.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label25.Location = New System.Drawing.Point(49, 251)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(308, 99)
        Me.Label25.TabIndex = 23
        Me.Label25.Text = "To get a cinema/movie feeling, please enable the film grain and the black bars. Y" & _
            "ou can also enable the dynamic depth of field to get a complete camera feeling"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.MBGRAINY)
        Me.GroupBox13.Controls.Add(Me.MBNORMAL)
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox13.Location = New System.Drawing.Point(241, 205)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(137, 43)
        Me.GroupBox13.TabIndex = 22
        Me.GroupBox13.TabStop = False
        '
        'MBGRAINY
        '
        Me.MBGRAINY.AutoSize = True
        Me.MBGRAINY.Location = New System.Drawing.Point(76, 15)
        Me.MBGRAINY.Name = "MBGRAINY"
        Me.MBGRAINY.Size = New System.Drawing.Size(58, 18)
        Me.MBGRAINY.TabIndex = 7
        Me.MBGRAINY.TabStop = True
        Me.MBGRAINY.Text = "Grainy"
        Me.MBGRAINY.UseVisualStyleBackColor = True
        '
        'MBNORMAL
        '
        Me.MBNORMAL.AutoSize = True
        Me.MBNORMAL.Location = New System.Drawing.Point(6, 15)
        Me.MBNORMAL.Name = "MBNORMAL"
        Me.MBNORMAL.Size = New System.Drawing.Size(62, 18)
        Me.MBNORMAL.TabIndex = 4
        Me.MBNORMAL.TabStop = True
        Me.MBNORMAL.Text = "Normal"
        Me.MBNORMAL.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(20, 220)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(142, 14)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "Motion blur rendering"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.BLACKOFF)
        Me.GroupBox12.Controls.Add(Me.BLACKON)
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox12.Location = New System.Drawing.Point(254, 141)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(124, 43)
        Me.GroupBox12.TabIndex = 20
        Me.GroupBox12.TabStop = False
        '
        'BLACKOFF
        '
        Me.BLACKOFF.AutoSize = True
        Me.BLACKOFF.Location = New System.Drawing.Point(76, 15)
        Me.BLACKOFF.Name = "BLACKOFF"
        Me.BLACKOFF.Size = New System.Drawing.Size(42, 18)
        Me.BLACKOFF.TabIndex = 7
        Me.BLACKOFF.TabStop = True
        Me.BLACKOFF.Text = "Off"
        Me.BLACKOFF.UseVisualStyleBackColor = True
        '
        'BLACKON
        '
        Me.BLACKON.AutoSize = True
        Me.BLACKON.Location = New System.Drawing.Point(6, 15)
        Me.BLACKON.Name = "BLACKON"
        Me.BLACKON.Size = New System.Drawing.Size(41, 18)
        Me.BLACKON.TabIndex = 4
        Me.BLACKON.TabStop = True
        Me.BLACKON.Text = "On"
        Me.BLACKON.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(20, 156)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(143, 14)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "Black bars (Movie-like)"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.SHARPOFF)
        Me.GroupBox11.Controls.Add(Me.SHARPON)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(254, 76)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(124, 43)
        Me.GroupBox11.TabIndex = 18
        Me.GroupBox11.TabStop = False
        '
        'SHARPOFF
        '
        Me.SHARPOFF.AutoSize = True
        Me.SHARPOFF.Location = New System.Drawing.Point(76, 15)
        Me.SHARPOFF.Name = "SHARPOFF"
        Me.SHARPOFF.Size = New System.Drawing.Size(42, 18)
        Me.SHARPOFF.TabIndex = 7
        Me.SHARPOFF.TabStop = True
        Me.SHARPOFF.Text = "Off"
        Me.SHARPOFF.UseVisualStyleBackColor = True
        '
        'SHARPON
        '
        Me.SHARPON.AutoSize = True
        Me.SHARPON.Location = New System.Drawing.Point(6, 15)
        Me.SHARPON.Name = "SHARPON"
        Me.SHARPON.Size = New System.Drawing.Size(41, 18)
        Me.SHARPON.TabIndex = 4
        Me.SHARPON.TabStop = True
        Me.SHARPON.Text = "On"
        Me.SHARPON.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(20, 91)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(77, 14)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "Sharpening"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.FILMOFF)
        Me.GroupBox10.Controls.Add(Me.FILMON)
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(254, 18)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(124, 43)
        Me.GroupBox10.TabIndex = 16
        Me.GroupBox10.TabStop = False
        '
        'FILMOFF
        '
        Me.FILMOFF.AutoSize = True
        Me.FILMOFF.Location = New System.Drawing.Point(76, 15)
        Me.FILMOFF.Name = "FILMOFF"
        Me.FILMOFF.Size = New System.Drawing.Size(42, 18)
        Me.FILMOFF.TabIndex = 7
        Me.FILMOFF.TabStop = True
        Me.FILMOFF.Text = "Off"
        Me.FILMOFF.UseVisualStyleBackColor = True
        '
        'FILMON
        '
        Me.FILMON.AutoSize = True
        Me.FILMON.Location = New System.Drawing.Point(6, 15)
        Me.FILMON.Name = "FILMON"
        Me.FILMON.Size = New System.Drawing.Size(41, 18)
        Me.FILMON.TabIndex = 4
        Me.FILMON.TabStop = True
        Me.FILMON.Text = "On"
        Me.FILMON.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(20, 33)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 14)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "Film grain"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(43, 556)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(332, 12)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Copyright (c) Sample Author - 2012 | ENB by Other Author"
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Image = My.Resources.Resources._197018_198384183529403_198351220199366_585970_6859613_n
        Me.PictureBox1.Location = New System.Drawing.Point(14, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(416, 77)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'CYCLIC_ON
        '
        Me.CYCLIC_ON.AutoSize = True
        Me.CYCLIC_ON.Location = New System.Drawing.Point(59, 94)
        Me.CYCLIC_ON.Name = "CYCLIC_ON"
        Me.CYCLIC_ON.Size = New System.Drawing.Size(132, 17)
        Me.CYCLIC_ON.TabIndex = 18
        Me.CYCLIC_ON.Text = "Enable in-game editing"
        Me.CYCLIC_ON.UseVisualStyleBackColor = True
        '
        'CYCLIC_OFF
        '
        Me.CYCLIC_OFF.AutoSize = True
        Me.CYCLIC_OFF.Location = New System.Drawing.Point(255, 94)
        Me.CYCLIC_OFF.Name = "CYCLIC_OFF"
        Me.CYCLIC_OFF.Size = New System.Drawing.Size(134, 17)
        Me.CYCLIC_OFF.TabIndex = 19
        Me.CYCLIC_OFF.Text = "Disable in-game editing"
        Me.CYCLIC_OFF.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 532)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(269, 532)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Set Default"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(442, 577)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CYCLIC_OFF)
        Me.Controls.Add(Me.CYCLIC_ON)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "iCEnhancer Config Tool"
        Me.TabControl1.ResumeLayout(False)
        Me.DOF.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DOFBLUR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Bloom.ResumeLayout(False)
        Me.Bloom.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Color.ResumeLayout(False)
        Me.Color.PerformLayout()
        CType(Me.Exposure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Contrast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Saturation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Perf.ResumeLayout(False)
        Me.Perf.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents DOF As System.Windows.Forms.TabPage
    Friend WithEvents Bloom As System.Windows.Forms.TabPage
    Friend WithEvents Color As System.Windows.Forms.TabPage
    Friend WithEvents Perf As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HQDOF As System.Windows.Forms.RadioButton
    Friend WithEvents LQDOF As System.Windows.Forms.RadioButton
    Friend WithEvents DDOF_ON As System.Windows.Forms.RadioButton
    Friend WithEvents DDOF_OFF As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TONEMAP_ON As System.Windows.Forms.RadioButton
    Friend WithEvents LF_OFF As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DOFBLUR As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents Exposure As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Contrast As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Saturation As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents LF_ON As System.Windows.Forms.RadioButton
    Friend WithEvents SSAOHI As System.Windows.Forms.RadioButton
    Friend WithEvents SSAOULTRA As System.Windows.Forms.RadioButton
    Friend WithEvents SSAOMID As System.Windows.Forms.RadioButton
    Friend WithEvents SSAOLOW As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents SSAO_OFF As System.Windows.Forms.RadioButton
    Friend WithEvents SSAO_ON As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents SMAA As System.Windows.Forms.RadioButton
    Friend WithEvents FXAA As System.Windows.Forms.RadioButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents SHADOWMID As System.Windows.Forms.RadioButton
    Friend WithEvents SHADOWHI As System.Windows.Forms.RadioButton
    Friend WithEvents SHADOWLOW As System.Windows.Forms.RadioButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents NOAA As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents FILMOFF As System.Windows.Forms.RadioButton
    Friend WithEvents FILMON As System.Windows.Forms.RadioButton
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents MBGRAINY As System.Windows.Forms.RadioButton
    Friend WithEvents MBNORMAL As System.Windows.Forms.RadioButton
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents BLACKOFF As System.Windows.Forms.RadioButton
    Friend WithEvents BLACKON As System.Windows.Forms.RadioButton
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents SHARPOFF As System.Windows.Forms.RadioButton
    Friend WithEvents SHARPON As System.Windows.Forms.RadioButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CYCLIC_ON As System.Windows.Forms.RadioButton
    Friend WithEvents CYCLIC_OFF As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

End Class
