<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class końcówka_fi_30
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(końcówka_fi_30))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.z19 = New System.Windows.Forms.PictureBox
        Me.z20 = New System.Windows.Forms.PictureBox
        Me.z14 = New System.Windows.Forms.PictureBox
        Me.z15 = New System.Windows.Forms.PictureBox
        Me.z9 = New System.Windows.Forms.PictureBox
        Me.z10 = New System.Windows.Forms.PictureBox
        Me.z4 = New System.Windows.Forms.PictureBox
        Me.z5 = New System.Windows.Forms.PictureBox
        Me.z17 = New System.Windows.Forms.PictureBox
        Me.z16 = New System.Windows.Forms.PictureBox
        Me.z18 = New System.Windows.Forms.PictureBox
        Me.z12 = New System.Windows.Forms.PictureBox
        Me.z11 = New System.Windows.Forms.PictureBox
        Me.z13 = New System.Windows.Forms.PictureBox
        Me.z7 = New System.Windows.Forms.PictureBox
        Me.z6 = New System.Windows.Forms.PictureBox
        Me.z8 = New System.Windows.Forms.PictureBox
        Me.z2 = New System.Windows.Forms.PictureBox
        Me.z1 = New System.Windows.Forms.PictureBox
        Me.k20 = New System.Windows.Forms.PictureBox
        Me.z3 = New System.Windows.Forms.PictureBox
        Me.k19 = New System.Windows.Forms.PictureBox
        Me.k15 = New System.Windows.Forms.PictureBox
        Me.k10 = New System.Windows.Forms.PictureBox
        Me.k5 = New System.Windows.Forms.PictureBox
        Me.k18 = New System.Windows.Forms.PictureBox
        Me.k6 = New System.Windows.Forms.PictureBox
        Me.k16 = New System.Windows.Forms.PictureBox
        Me.k17 = New System.Windows.Forms.PictureBox
        Me.k14 = New System.Windows.Forms.PictureBox
        Me.k13 = New System.Windows.Forms.PictureBox
        Me.k12 = New System.Windows.Forms.PictureBox
        Me.k11 = New System.Windows.Forms.PictureBox
        Me.k9 = New System.Windows.Forms.PictureBox
        Me.k8 = New System.Windows.Forms.PictureBox
        Me.k7 = New System.Windows.Forms.PictureBox
        Me.k4 = New System.Windows.Forms.PictureBox
        Me.k3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.k2 = New System.Windows.Forms.PictureBox
        Me.k1 = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rodzaj_końcówki_1_txt = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.z19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.z19)
        Me.GroupBox1.Controls.Add(Me.z20)
        Me.GroupBox1.Controls.Add(Me.z14)
        Me.GroupBox1.Controls.Add(Me.z15)
        Me.GroupBox1.Controls.Add(Me.z9)
        Me.GroupBox1.Controls.Add(Me.z10)
        Me.GroupBox1.Controls.Add(Me.z4)
        Me.GroupBox1.Controls.Add(Me.z5)
        Me.GroupBox1.Controls.Add(Me.z17)
        Me.GroupBox1.Controls.Add(Me.z16)
        Me.GroupBox1.Controls.Add(Me.z18)
        Me.GroupBox1.Controls.Add(Me.z12)
        Me.GroupBox1.Controls.Add(Me.z11)
        Me.GroupBox1.Controls.Add(Me.z13)
        Me.GroupBox1.Controls.Add(Me.z7)
        Me.GroupBox1.Controls.Add(Me.z6)
        Me.GroupBox1.Controls.Add(Me.z8)
        Me.GroupBox1.Controls.Add(Me.z2)
        Me.GroupBox1.Controls.Add(Me.z1)
        Me.GroupBox1.Controls.Add(Me.k20)
        Me.GroupBox1.Controls.Add(Me.z3)
        Me.GroupBox1.Controls.Add(Me.k19)
        Me.GroupBox1.Controls.Add(Me.k15)
        Me.GroupBox1.Controls.Add(Me.k10)
        Me.GroupBox1.Controls.Add(Me.k5)
        Me.GroupBox1.Controls.Add(Me.k18)
        Me.GroupBox1.Controls.Add(Me.k6)
        Me.GroupBox1.Controls.Add(Me.k16)
        Me.GroupBox1.Controls.Add(Me.k17)
        Me.GroupBox1.Controls.Add(Me.k14)
        Me.GroupBox1.Controls.Add(Me.k13)
        Me.GroupBox1.Controls.Add(Me.k12)
        Me.GroupBox1.Controls.Add(Me.k11)
        Me.GroupBox1.Controls.Add(Me.k9)
        Me.GroupBox1.Controls.Add(Me.k8)
        Me.GroupBox1.Controls.Add(Me.k7)
        Me.GroupBox1.Controls.Add(Me.k4)
        Me.GroupBox1.Controls.Add(Me.k3)
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.k2)
        Me.GroupBox1.Controls.Add(Me.k1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(788, 480)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        '
        'z19
        '
        Me.z19.BackColor = System.Drawing.Color.Lime
        Me.z19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z19.Location = New System.Drawing.Point(474, 455)
        Me.z19.Name = "z19"
        Me.z19.Size = New System.Drawing.Size(10, 10)
        Me.z19.TabIndex = 258
        Me.z19.TabStop = False
        '
        'z20
        '
        Me.z20.BackColor = System.Drawing.Color.Lime
        Me.z20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z20.Location = New System.Drawing.Point(630, 455)
        Me.z20.Name = "z20"
        Me.z20.Size = New System.Drawing.Size(10, 10)
        Me.z20.TabIndex = 257
        Me.z20.TabStop = False
        '
        'z14
        '
        Me.z14.BackColor = System.Drawing.Color.Lime
        Me.z14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z14.Location = New System.Drawing.Point(474, 342)
        Me.z14.Name = "z14"
        Me.z14.Size = New System.Drawing.Size(10, 10)
        Me.z14.TabIndex = 256
        Me.z14.TabStop = False
        '
        'z15
        '
        Me.z15.BackColor = System.Drawing.Color.Lime
        Me.z15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z15.Location = New System.Drawing.Point(630, 342)
        Me.z15.Name = "z15"
        Me.z15.Size = New System.Drawing.Size(10, 10)
        Me.z15.TabIndex = 255
        Me.z15.TabStop = False
        '
        'z9
        '
        Me.z9.BackColor = System.Drawing.Color.Lime
        Me.z9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z9.Location = New System.Drawing.Point(474, 229)
        Me.z9.Name = "z9"
        Me.z9.Size = New System.Drawing.Size(10, 10)
        Me.z9.TabIndex = 254
        Me.z9.TabStop = False
        '
        'z10
        '
        Me.z10.BackColor = System.Drawing.Color.Lime
        Me.z10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z10.Location = New System.Drawing.Point(630, 229)
        Me.z10.Name = "z10"
        Me.z10.Size = New System.Drawing.Size(10, 10)
        Me.z10.TabIndex = 253
        Me.z10.TabStop = False
        '
        'z4
        '
        Me.z4.BackColor = System.Drawing.Color.Lime
        Me.z4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z4.Location = New System.Drawing.Point(474, 116)
        Me.z4.Name = "z4"
        Me.z4.Size = New System.Drawing.Size(10, 10)
        Me.z4.TabIndex = 252
        Me.z4.TabStop = False
        '
        'z5
        '
        Me.z5.BackColor = System.Drawing.Color.Lime
        Me.z5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z5.Location = New System.Drawing.Point(630, 116)
        Me.z5.Name = "z5"
        Me.z5.Size = New System.Drawing.Size(10, 10)
        Me.z5.TabIndex = 251
        Me.z5.TabStop = False
        '
        'z17
        '
        Me.z17.BackColor = System.Drawing.Color.Lime
        Me.z17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z17.Location = New System.Drawing.Point(162, 455)
        Me.z17.Name = "z17"
        Me.z17.Size = New System.Drawing.Size(10, 10)
        Me.z17.TabIndex = 250
        Me.z17.TabStop = False
        '
        'z16
        '
        Me.z16.BackColor = System.Drawing.Color.Lime
        Me.z16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z16.Location = New System.Drawing.Point(6, 455)
        Me.z16.Name = "z16"
        Me.z16.Size = New System.Drawing.Size(10, 10)
        Me.z16.TabIndex = 249
        Me.z16.TabStop = False
        '
        'z18
        '
        Me.z18.BackColor = System.Drawing.Color.Lime
        Me.z18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z18.Location = New System.Drawing.Point(318, 455)
        Me.z18.Name = "z18"
        Me.z18.Size = New System.Drawing.Size(10, 10)
        Me.z18.TabIndex = 248
        Me.z18.TabStop = False
        '
        'z12
        '
        Me.z12.BackColor = System.Drawing.Color.Lime
        Me.z12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z12.Location = New System.Drawing.Point(162, 342)
        Me.z12.Name = "z12"
        Me.z12.Size = New System.Drawing.Size(10, 10)
        Me.z12.TabIndex = 247
        Me.z12.TabStop = False
        '
        'z11
        '
        Me.z11.BackColor = System.Drawing.Color.Lime
        Me.z11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z11.Location = New System.Drawing.Point(6, 342)
        Me.z11.Name = "z11"
        Me.z11.Size = New System.Drawing.Size(10, 10)
        Me.z11.TabIndex = 246
        Me.z11.TabStop = False
        '
        'z13
        '
        Me.z13.BackColor = System.Drawing.Color.Lime
        Me.z13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z13.Location = New System.Drawing.Point(318, 342)
        Me.z13.Name = "z13"
        Me.z13.Size = New System.Drawing.Size(10, 10)
        Me.z13.TabIndex = 245
        Me.z13.TabStop = False
        '
        'z7
        '
        Me.z7.BackColor = System.Drawing.Color.Lime
        Me.z7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z7.Location = New System.Drawing.Point(162, 229)
        Me.z7.Name = "z7"
        Me.z7.Size = New System.Drawing.Size(10, 10)
        Me.z7.TabIndex = 244
        Me.z7.TabStop = False
        '
        'z6
        '
        Me.z6.BackColor = System.Drawing.Color.Lime
        Me.z6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z6.Location = New System.Drawing.Point(6, 229)
        Me.z6.Name = "z6"
        Me.z6.Size = New System.Drawing.Size(10, 10)
        Me.z6.TabIndex = 243
        Me.z6.TabStop = False
        '
        'z8
        '
        Me.z8.BackColor = System.Drawing.Color.Lime
        Me.z8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z8.Location = New System.Drawing.Point(318, 229)
        Me.z8.Name = "z8"
        Me.z8.Size = New System.Drawing.Size(10, 10)
        Me.z8.TabIndex = 242
        Me.z8.TabStop = False
        '
        'z2
        '
        Me.z2.BackColor = System.Drawing.Color.Lime
        Me.z2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2.Location = New System.Drawing.Point(162, 116)
        Me.z2.Name = "z2"
        Me.z2.Size = New System.Drawing.Size(10, 10)
        Me.z2.TabIndex = 241
        Me.z2.TabStop = False
        '
        'z1
        '
        Me.z1.BackColor = System.Drawing.Color.Lime
        Me.z1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z1.Location = New System.Drawing.Point(6, 116)
        Me.z1.Name = "z1"
        Me.z1.Size = New System.Drawing.Size(10, 10)
        Me.z1.TabIndex = 240
        Me.z1.TabStop = False
        '
        'k20
        '
        Me.k20.Image = CType(resources.GetObject("k20.Image"), System.Drawing.Image)
        Me.k20.Location = New System.Drawing.Point(630, 358)
        Me.k20.Name = "k20"
        Me.k20.Size = New System.Drawing.Size(150, 107)
        Me.k20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k20.TabIndex = 144
        Me.k20.TabStop = False
        '
        'z3
        '
        Me.z3.BackColor = System.Drawing.Color.Lime
        Me.z3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z3.Location = New System.Drawing.Point(318, 116)
        Me.z3.Name = "z3"
        Me.z3.Size = New System.Drawing.Size(10, 10)
        Me.z3.TabIndex = 239
        Me.z3.TabStop = False
        '
        'k19
        '
        Me.k19.Image = My.Resources.Resources.ti_kula
        Me.k19.Location = New System.Drawing.Point(474, 358)
        Me.k19.Name = "k19"
        Me.k19.Size = New System.Drawing.Size(150, 107)
        Me.k19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k19.TabIndex = 143
        Me.k19.TabStop = False
        '
        'k15
        '
        Me.k15.Image = CType(resources.GetObject("k15.Image"), System.Drawing.Image)
        Me.k15.Location = New System.Drawing.Point(630, 245)
        Me.k15.Name = "k15"
        Me.k15.Size = New System.Drawing.Size(150, 107)
        Me.k15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k15.TabIndex = 142
        Me.k15.TabStop = False
        '
        'k10
        '
        Me.k10.Image = CType(resources.GetObject("k10.Image"), System.Drawing.Image)
        Me.k10.Location = New System.Drawing.Point(630, 132)
        Me.k10.Name = "k10"
        Me.k10.Size = New System.Drawing.Size(150, 107)
        Me.k10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k10.TabIndex = 141
        Me.k10.TabStop = False
        '
        'k5
        '
        Me.k5.Image = CType(resources.GetObject("k5.Image"), System.Drawing.Image)
        Me.k5.Location = New System.Drawing.Point(630, 19)
        Me.k5.Name = "k5"
        Me.k5.Size = New System.Drawing.Size(150, 107)
        Me.k5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k5.TabIndex = 140
        Me.k5.TabStop = False
        '
        'k18
        '
        Me.k18.Image = CType(resources.GetObject("k18.Image"), System.Drawing.Image)
        Me.k18.Location = New System.Drawing.Point(318, 358)
        Me.k18.Name = "k18"
        Me.k18.Size = New System.Drawing.Size(150, 107)
        Me.k18.TabIndex = 138
        Me.k18.TabStop = False
        '
        'k6
        '
        Me.k6.Image = My.Resources.Resources.as_20_artdeco
        Me.k6.Location = New System.Drawing.Point(6, 132)
        Me.k6.Name = "k6"
        Me.k6.Size = New System.Drawing.Size(150, 107)
        Me.k6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k6.TabIndex = 139
        Me.k6.TabStop = False
        '
        'k16
        '
        Me.k16.Image = CType(resources.GetObject("k16.Image"), System.Drawing.Image)
        Me.k16.Location = New System.Drawing.Point(6, 358)
        Me.k16.Name = "k16"
        Me.k16.Size = New System.Drawing.Size(150, 107)
        Me.k16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k16.TabIndex = 137
        Me.k16.TabStop = False
        '
        'k17
        '
        Me.k17.Image = CType(resources.GetObject("k17.Image"), System.Drawing.Image)
        Me.k17.Location = New System.Drawing.Point(162, 358)
        Me.k17.Name = "k17"
        Me.k17.Size = New System.Drawing.Size(150, 107)
        Me.k17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k17.TabIndex = 136
        Me.k17.TabStop = False
        '
        'k14
        '
        Me.k14.Image = CType(resources.GetObject("k14.Image"), System.Drawing.Image)
        Me.k14.Location = New System.Drawing.Point(474, 245)
        Me.k14.Name = "k14"
        Me.k14.Size = New System.Drawing.Size(150, 107)
        Me.k14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k14.TabIndex = 135
        Me.k14.TabStop = False
        '
        'k13
        '
        Me.k13.Image = CType(resources.GetObject("k13.Image"), System.Drawing.Image)
        Me.k13.Location = New System.Drawing.Point(318, 245)
        Me.k13.Name = "k13"
        Me.k13.Size = New System.Drawing.Size(150, 107)
        Me.k13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k13.TabIndex = 134
        Me.k13.TabStop = False
        '
        'k12
        '
        Me.k12.Image = CType(resources.GetObject("k12.Image"), System.Drawing.Image)
        Me.k12.Location = New System.Drawing.Point(162, 245)
        Me.k12.Name = "k12"
        Me.k12.Size = New System.Drawing.Size(150, 107)
        Me.k12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k12.TabIndex = 133
        Me.k12.TabStop = False
        '
        'k11
        '
        Me.k11.Image = CType(resources.GetObject("k11.Image"), System.Drawing.Image)
        Me.k11.Location = New System.Drawing.Point(6, 245)
        Me.k11.Name = "k11"
        Me.k11.Size = New System.Drawing.Size(150, 107)
        Me.k11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k11.TabIndex = 132
        Me.k11.TabStop = False
        '
        'k9
        '
        Me.k9.Image = CType(resources.GetObject("k9.Image"), System.Drawing.Image)
        Me.k9.Location = New System.Drawing.Point(474, 132)
        Me.k9.Name = "k9"
        Me.k9.Size = New System.Drawing.Size(150, 107)
        Me.k9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k9.TabIndex = 131
        Me.k9.TabStop = False
        '
        'k8
        '
        Me.k8.Image = CType(resources.GetObject("k8.Image"), System.Drawing.Image)
        Me.k8.Location = New System.Drawing.Point(318, 132)
        Me.k8.Name = "k8"
        Me.k8.Size = New System.Drawing.Size(150, 107)
        Me.k8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k8.TabIndex = 130
        Me.k8.TabStop = False
        '
        'k7
        '
        Me.k7.Image = CType(resources.GetObject("k7.Image"), System.Drawing.Image)
        Me.k7.Location = New System.Drawing.Point(162, 132)
        Me.k7.Name = "k7"
        Me.k7.Size = New System.Drawing.Size(150, 107)
        Me.k7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k7.TabIndex = 129
        Me.k7.TabStop = False
        '
        'k4
        '
        Me.k4.Image = CType(resources.GetObject("k4.Image"), System.Drawing.Image)
        Me.k4.Location = New System.Drawing.Point(474, 19)
        Me.k4.Name = "k4"
        Me.k4.Size = New System.Drawing.Size(150, 107)
        Me.k4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k4.TabIndex = 128
        Me.k4.TabStop = False
        '
        'k3
        '
        Me.k3.Image = CType(resources.GetObject("k3.Image"), System.Drawing.Image)
        Me.k3.Location = New System.Drawing.Point(318, 19)
        Me.k3.Name = "k3"
        Me.k3.Size = New System.Drawing.Size(150, 107)
        Me.k3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k3.TabIndex = 127
        Me.k3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.ti_kula
        Me.PictureBox4.Location = New System.Drawing.Point(-160, 153)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(150, 107)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 126
        Me.PictureBox4.TabStop = False
        '
        'k2
        '
        Me.k2.Image = My.Resources.Resources.ti_polkula
        Me.k2.Location = New System.Drawing.Point(162, 19)
        Me.k2.Name = "k2"
        Me.k2.Size = New System.Drawing.Size(150, 107)
        Me.k2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2.TabIndex = 125
        Me.k2.TabStop = False
        '
        'k1
        '
        Me.k1.Image = My.Resources.Resources.ti_walec
        Me.k1.Location = New System.Drawing.Point(6, 19)
        Me.k1.Name = "k1"
        Me.k1.Size = New System.Drawing.Size(150, 107)
        Me.k1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k1.TabIndex = 124
        Me.k1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rodzaj_końcówki_1_txt)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(788, 41)
        Me.GroupBox3.TabIndex = 74
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "wybrane końcówki  ( komplet 2 szt.)"
        '
        'rodzaj_końcówki_1_txt
        '
        Me.rodzaj_końcówki_1_txt.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rodzaj_końcówki_1_txt.ForeColor = System.Drawing.Color.Maroon
        Me.rodzaj_końcówki_1_txt.Location = New System.Drawing.Point(3, 16)
        Me.rodzaj_końcówki_1_txt.Name = "rodzaj_końcówki_1_txt"
        Me.rodzaj_końcówki_1_txt.Size = New System.Drawing.Size(687, 22)
        Me.rodzaj_końcówki_1_txt.TabIndex = 73
        Me.rodzaj_końcówki_1_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(696, 14)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 21)
        Me.Button2.TabIndex = 73
        Me.Button2.Text = "zatwierdź"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Brown
        Me.Label1.Location = New System.Drawing.Point(639, 441)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 16)
        Me.Label1.TabIndex = 259
        Me.Label1.Text = "ø 60"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Brown
        Me.Label2.Location = New System.Drawing.Point(15, 441)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 16)
        Me.Label2.TabIndex = 260
        Me.Label2.Text = "ø 50"
        '
        'końcówka_fi_30
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(812, 546)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "końcówka_fi_30"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "antico ø 30"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.z19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rodzaj_końcówki_1_txt As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents k15 As System.Windows.Forms.PictureBox
    Friend WithEvents k10 As System.Windows.Forms.PictureBox
    Friend WithEvents k5 As System.Windows.Forms.PictureBox
    Friend WithEvents k18 As System.Windows.Forms.PictureBox
    Friend WithEvents k6 As System.Windows.Forms.PictureBox
    Friend WithEvents k16 As System.Windows.Forms.PictureBox
    Friend WithEvents k17 As System.Windows.Forms.PictureBox
    Friend WithEvents k14 As System.Windows.Forms.PictureBox
    Friend WithEvents k13 As System.Windows.Forms.PictureBox
    Friend WithEvents k12 As System.Windows.Forms.PictureBox
    Friend WithEvents k11 As System.Windows.Forms.PictureBox
    Friend WithEvents k9 As System.Windows.Forms.PictureBox
    Friend WithEvents k8 As System.Windows.Forms.PictureBox
    Friend WithEvents k7 As System.Windows.Forms.PictureBox
    Friend WithEvents k4 As System.Windows.Forms.PictureBox
    Friend WithEvents k3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents k2 As System.Windows.Forms.PictureBox
    Friend WithEvents k1 As System.Windows.Forms.PictureBox
    Friend WithEvents k19 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents k20 As System.Windows.Forms.PictureBox
    Friend WithEvents z19 As System.Windows.Forms.PictureBox
    Friend WithEvents z20 As System.Windows.Forms.PictureBox
    Friend WithEvents z14 As System.Windows.Forms.PictureBox
    Friend WithEvents z15 As System.Windows.Forms.PictureBox
    Friend WithEvents z9 As System.Windows.Forms.PictureBox
    Friend WithEvents z10 As System.Windows.Forms.PictureBox
    Friend WithEvents z4 As System.Windows.Forms.PictureBox
    Friend WithEvents z5 As System.Windows.Forms.PictureBox
    Friend WithEvents z17 As System.Windows.Forms.PictureBox
    Friend WithEvents z16 As System.Windows.Forms.PictureBox
    Friend WithEvents z18 As System.Windows.Forms.PictureBox
    Friend WithEvents z12 As System.Windows.Forms.PictureBox
    Friend WithEvents z11 As System.Windows.Forms.PictureBox
    Friend WithEvents z13 As System.Windows.Forms.PictureBox
    Friend WithEvents z7 As System.Windows.Forms.PictureBox
    Friend WithEvents z6 As System.Windows.Forms.PictureBox
    Friend WithEvents z8 As System.Windows.Forms.PictureBox
    Friend WithEvents z2 As System.Windows.Forms.PictureBox
    Friend WithEvents z1 As System.Windows.Forms.PictureBox
    Friend WithEvents z3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
