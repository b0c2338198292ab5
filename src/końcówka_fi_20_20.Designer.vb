Partial Class końcówka_fi_20_20
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(końcówka_fi_20_20))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.z32 = New System.Windows.Forms.PictureBox()
        Me.z31 = New System.Windows.Forms.PictureBox()
        Me.z33 = New System.Windows.Forms.PictureBox()
        Me.z29 = New System.Windows.Forms.PictureBox()
        Me.z28 = New System.Windows.Forms.PictureBox()
        Me.z30 = New System.Windows.Forms.PictureBox()
        Me.z26 = New System.Windows.Forms.PictureBox()
        Me.z25 = New System.Windows.Forms.PictureBox()
        Me.z27 = New System.Windows.Forms.PictureBox()
        Me.z23 = New System.Windows.Forms.PictureBox()
        Me.z22 = New System.Windows.Forms.PictureBox()
        Me.z24 = New System.Windows.Forms.PictureBox()
        Me.z20 = New System.Windows.Forms.PictureBox()
        Me.z19 = New System.Windows.Forms.PictureBox()
        Me.z21 = New System.Windows.Forms.PictureBox()
        Me.z17 = New System.Windows.Forms.PictureBox()
        Me.z16 = New System.Windows.Forms.PictureBox()
        Me.z18 = New System.Windows.Forms.PictureBox()
        Me.z14 = New System.Windows.Forms.PictureBox()
        Me.z13 = New System.Windows.Forms.PictureBox()
        Me.z15 = New System.Windows.Forms.PictureBox()
        Me.z11 = New System.Windows.Forms.PictureBox()
        Me.z10 = New System.Windows.Forms.PictureBox()
        Me.z12 = New System.Windows.Forms.PictureBox()
        Me.z8 = New System.Windows.Forms.PictureBox()
        Me.z7 = New System.Windows.Forms.PictureBox()
        Me.z9 = New System.Windows.Forms.PictureBox()
        Me.z5 = New System.Windows.Forms.PictureBox()
        Me.z4 = New System.Windows.Forms.PictureBox()
        Me.z2 = New System.Windows.Forms.PictureBox()
        Me.z6 = New System.Windows.Forms.PictureBox()
        Me.z1 = New System.Windows.Forms.PictureBox()
        Me.z3 = New System.Windows.Forms.PictureBox()
        Me.k33 = New System.Windows.Forms.PictureBox()
        Me.k31 = New System.Windows.Forms.PictureBox()
        Me.k28 = New System.Windows.Forms.PictureBox()
        Me.k30 = New System.Windows.Forms.PictureBox()
        Me.k29 = New System.Windows.Forms.PictureBox()
        Me.k27 = New System.Windows.Forms.PictureBox()
        Me.k32 = New System.Windows.Forms.PictureBox()
        Me.k24 = New System.Windows.Forms.PictureBox()
        Me.k26 = New System.Windows.Forms.PictureBox()
        Me.k25 = New System.Windows.Forms.PictureBox()
        Me.k21 = New System.Windows.Forms.PictureBox()
        Me.k23 = New System.Windows.Forms.PictureBox()
        Me.k22 = New System.Windows.Forms.PictureBox()
        Me.k18 = New System.Windows.Forms.PictureBox()
        Me.k20 = New System.Windows.Forms.PictureBox()
        Me.k19 = New System.Windows.Forms.PictureBox()
        Me.k13 = New System.Windows.Forms.PictureBox()
        Me.k14 = New System.Windows.Forms.PictureBox()
        Me.k15 = New System.Windows.Forms.PictureBox()
        Me.k16 = New System.Windows.Forms.PictureBox()
        Me.k17 = New System.Windows.Forms.PictureBox()
        Me.k9 = New System.Windows.Forms.PictureBox()
        Me.k11 = New System.Windows.Forms.PictureBox()
        Me.k10 = New System.Windows.Forms.PictureBox()
        Me.k12 = New System.Windows.Forms.PictureBox()
        Me.k8 = New System.Windows.Forms.PictureBox()
        Me.k7 = New System.Windows.Forms.PictureBox()
        Me.k6 = New System.Windows.Forms.PictureBox()
        Me.k5 = New System.Windows.Forms.PictureBox()
        Me.k4 = New System.Windows.Forms.PictureBox()
        Me.k3 = New System.Windows.Forms.PictureBox()
        Me.k2 = New System.Windows.Forms.PictureBox()
        Me.k1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.z2_16 = New System.Windows.Forms.PictureBox()
        Me.k2_16 = New System.Windows.Forms.PictureBox()
        Me.z2_32 = New System.Windows.Forms.PictureBox()
        Me.z2_2 = New System.Windows.Forms.PictureBox()
        Me.z2_17 = New System.Windows.Forms.PictureBox()
        Me.z2_31 = New System.Windows.Forms.PictureBox()
        Me.z2_33 = New System.Windows.Forms.PictureBox()
        Me.z2_29 = New System.Windows.Forms.PictureBox()
        Me.z2_28 = New System.Windows.Forms.PictureBox()
        Me.z2_30 = New System.Windows.Forms.PictureBox()
        Me.z2_26 = New System.Windows.Forms.PictureBox()
        Me.z2_25 = New System.Windows.Forms.PictureBox()
        Me.z2_27 = New System.Windows.Forms.PictureBox()
        Me.z2_23 = New System.Windows.Forms.PictureBox()
        Me.z2_22 = New System.Windows.Forms.PictureBox()
        Me.z2_24 = New System.Windows.Forms.PictureBox()
        Me.z2_20 = New System.Windows.Forms.PictureBox()
        Me.z2_19 = New System.Windows.Forms.PictureBox()
        Me.z2_21 = New System.Windows.Forms.PictureBox()
        Me.z2_1 = New System.Windows.Forms.PictureBox()
        Me.z2_3 = New System.Windows.Forms.PictureBox()
        Me.z2_5 = New System.Windows.Forms.PictureBox()
        Me.z2_4 = New System.Windows.Forms.PictureBox()
        Me.z2_8 = New System.Windows.Forms.PictureBox()
        Me.z2_7 = New System.Windows.Forms.PictureBox()
        Me.z2_9 = New System.Windows.Forms.PictureBox()
        Me.z2_11 = New System.Windows.Forms.PictureBox()
        Me.z2_10 = New System.Windows.Forms.PictureBox()
        Me.z2_12 = New System.Windows.Forms.PictureBox()
        Me.z2_14 = New System.Windows.Forms.PictureBox()
        Me.z2_13 = New System.Windows.Forms.PictureBox()
        Me.z2_15 = New System.Windows.Forms.PictureBox()
        Me.k2_33 = New System.Windows.Forms.PictureBox()
        Me.z2_18 = New System.Windows.Forms.PictureBox()
        Me.k2_31 = New System.Windows.Forms.PictureBox()
        Me.k2_32 = New System.Windows.Forms.PictureBox()
        Me.k2_28 = New System.Windows.Forms.PictureBox()
        Me.k2_30 = New System.Windows.Forms.PictureBox()
        Me.k2_29 = New System.Windows.Forms.PictureBox()
        Me.k2_27 = New System.Windows.Forms.PictureBox()
        Me.k2_24 = New System.Windows.Forms.PictureBox()
        Me.k2_26 = New System.Windows.Forms.PictureBox()
        Me.k2_25 = New System.Windows.Forms.PictureBox()
        Me.k2_21 = New System.Windows.Forms.PictureBox()
        Me.k2_23 = New System.Windows.Forms.PictureBox()
        Me.k2_22 = New System.Windows.Forms.PictureBox()
        Me.k2_18 = New System.Windows.Forms.PictureBox()
        Me.k2_20 = New System.Windows.Forms.PictureBox()
        Me.k2_19 = New System.Windows.Forms.PictureBox()
        Me.k2_13 = New System.Windows.Forms.PictureBox()
        Me.k2_14 = New System.Windows.Forms.PictureBox()
        Me.k2_17 = New System.Windows.Forms.PictureBox()
        Me.k2_15 = New System.Windows.Forms.PictureBox()
        Me.k2_9 = New System.Windows.Forms.PictureBox()
        Me.k2_11 = New System.Windows.Forms.PictureBox()
        Me.k2_10 = New System.Windows.Forms.PictureBox()
        Me.k2_12 = New System.Windows.Forms.PictureBox()
        Me.k2_8 = New System.Windows.Forms.PictureBox()
        Me.k2_7 = New System.Windows.Forms.PictureBox()
        Me.k2_6 = New System.Windows.Forms.PictureBox()
        Me.k2_5 = New System.Windows.Forms.PictureBox()
        Me.k2_4 = New System.Windows.Forms.PictureBox()
        Me.k2_3 = New System.Windows.Forms.PictureBox()
        Me.k2_2 = New System.Windows.Forms.PictureBox()
        Me.k2_1 = New System.Windows.Forms.PictureBox()
        Me.z2_6 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rodzaj_końcówki_2_txt = New System.Windows.Forms.Label()
        Me.rodzaj_końcówki_1_txt = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.rura2Label = New System.Windows.Forms.Label()
        Me.rura1Label = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.z32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.z2_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.z2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoScrollMargin = New System.Drawing.Size(5, 5)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(8, 69)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1003, 601)
        Me.Panel1.TabIndex = 70
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.z32)
        Me.GroupBox1.Controls.Add(Me.z31)
        Me.GroupBox1.Controls.Add(Me.z33)
        Me.GroupBox1.Controls.Add(Me.z29)
        Me.GroupBox1.Controls.Add(Me.z28)
        Me.GroupBox1.Controls.Add(Me.z30)
        Me.GroupBox1.Controls.Add(Me.z26)
        Me.GroupBox1.Controls.Add(Me.z25)
        Me.GroupBox1.Controls.Add(Me.z27)
        Me.GroupBox1.Controls.Add(Me.z23)
        Me.GroupBox1.Controls.Add(Me.z22)
        Me.GroupBox1.Controls.Add(Me.z24)
        Me.GroupBox1.Controls.Add(Me.z20)
        Me.GroupBox1.Controls.Add(Me.z19)
        Me.GroupBox1.Controls.Add(Me.z21)
        Me.GroupBox1.Controls.Add(Me.z17)
        Me.GroupBox1.Controls.Add(Me.z16)
        Me.GroupBox1.Controls.Add(Me.z18)
        Me.GroupBox1.Controls.Add(Me.z14)
        Me.GroupBox1.Controls.Add(Me.z13)
        Me.GroupBox1.Controls.Add(Me.z15)
        Me.GroupBox1.Controls.Add(Me.z11)
        Me.GroupBox1.Controls.Add(Me.z10)
        Me.GroupBox1.Controls.Add(Me.z12)
        Me.GroupBox1.Controls.Add(Me.z8)
        Me.GroupBox1.Controls.Add(Me.z7)
        Me.GroupBox1.Controls.Add(Me.z9)
        Me.GroupBox1.Controls.Add(Me.z5)
        Me.GroupBox1.Controls.Add(Me.z4)
        Me.GroupBox1.Controls.Add(Me.z2)
        Me.GroupBox1.Controls.Add(Me.z6)
        Me.GroupBox1.Controls.Add(Me.z1)
        Me.GroupBox1.Controls.Add(Me.z3)
        Me.GroupBox1.Controls.Add(Me.k33)
        Me.GroupBox1.Controls.Add(Me.k31)
        Me.GroupBox1.Controls.Add(Me.k28)
        Me.GroupBox1.Controls.Add(Me.k30)
        Me.GroupBox1.Controls.Add(Me.k29)
        Me.GroupBox1.Controls.Add(Me.k27)
        Me.GroupBox1.Controls.Add(Me.k32)
        Me.GroupBox1.Controls.Add(Me.k24)
        Me.GroupBox1.Controls.Add(Me.k26)
        Me.GroupBox1.Controls.Add(Me.k25)
        Me.GroupBox1.Controls.Add(Me.k21)
        Me.GroupBox1.Controls.Add(Me.k23)
        Me.GroupBox1.Controls.Add(Me.k22)
        Me.GroupBox1.Controls.Add(Me.k18)
        Me.GroupBox1.Controls.Add(Me.k20)
        Me.GroupBox1.Controls.Add(Me.k19)
        Me.GroupBox1.Controls.Add(Me.k13)
        Me.GroupBox1.Controls.Add(Me.k14)
        Me.GroupBox1.Controls.Add(Me.k15)
        Me.GroupBox1.Controls.Add(Me.k16)
        Me.GroupBox1.Controls.Add(Me.k17)
        Me.GroupBox1.Controls.Add(Me.k9)
        Me.GroupBox1.Controls.Add(Me.k11)
        Me.GroupBox1.Controls.Add(Me.k10)
        Me.GroupBox1.Controls.Add(Me.k12)
        Me.GroupBox1.Controls.Add(Me.k8)
        Me.GroupBox1.Controls.Add(Me.k7)
        Me.GroupBox1.Controls.Add(Me.k6)
        Me.GroupBox1.Controls.Add(Me.k5)
        Me.GroupBox1.Controls.Add(Me.k4)
        Me.GroupBox1.Controls.Add(Me.k3)
        Me.GroupBox1.Controls.Add(Me.k2)
        Me.GroupBox1.Controls.Add(Me.k1)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(476, 1255)
        Me.GroupBox1.TabIndex = 70
        Me.GroupBox1.TabStop = False
        '
        'z32
        '
        Me.z32.BackColor = System.Drawing.Color.Lime
        Me.z32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z32.Location = New System.Drawing.Point(163, 1236)
        Me.z32.Name = "z32"
        Me.z32.Size = New System.Drawing.Size(10, 10)
        Me.z32.TabIndex = 287
        Me.z32.TabStop = False
        '
        'z31
        '
        Me.z31.BackColor = System.Drawing.Color.Lime
        Me.z31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z31.Location = New System.Drawing.Point(7, 1236)
        Me.z31.Name = "z31"
        Me.z31.Size = New System.Drawing.Size(10, 10)
        Me.z31.TabIndex = 286
        Me.z31.TabStop = False
        '
        'z33
        '
        Me.z33.BackColor = System.Drawing.Color.Lime
        Me.z33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z33.Location = New System.Drawing.Point(319, 1236)
        Me.z33.Name = "z33"
        Me.z33.Size = New System.Drawing.Size(10, 10)
        Me.z33.TabIndex = 285
        Me.z33.TabStop = False
        '
        'z29
        '
        Me.z29.BackColor = System.Drawing.Color.Lime
        Me.z29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z29.Location = New System.Drawing.Point(163, 1124)
        Me.z29.Name = "z29"
        Me.z29.Size = New System.Drawing.Size(10, 10)
        Me.z29.TabIndex = 284
        Me.z29.TabStop = False
        '
        'z28
        '
        Me.z28.BackColor = System.Drawing.Color.Lime
        Me.z28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z28.Location = New System.Drawing.Point(7, 1123)
        Me.z28.Name = "z28"
        Me.z28.Size = New System.Drawing.Size(10, 10)
        Me.z28.TabIndex = 283
        Me.z28.TabStop = False
        '
        'z30
        '
        Me.z30.BackColor = System.Drawing.Color.Lime
        Me.z30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z30.Location = New System.Drawing.Point(319, 1124)
        Me.z30.Name = "z30"
        Me.z30.Size = New System.Drawing.Size(10, 10)
        Me.z30.TabIndex = 282
        Me.z30.TabStop = False
        '
        'z26
        '
        Me.z26.BackColor = System.Drawing.Color.Lime
        Me.z26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z26.Location = New System.Drawing.Point(163, 1012)
        Me.z26.Name = "z26"
        Me.z26.Size = New System.Drawing.Size(10, 10)
        Me.z26.TabIndex = 281
        Me.z26.TabStop = False
        '
        'z25
        '
        Me.z25.BackColor = System.Drawing.Color.Lime
        Me.z25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z25.Location = New System.Drawing.Point(7, 1012)
        Me.z25.Name = "z25"
        Me.z25.Size = New System.Drawing.Size(10, 10)
        Me.z25.TabIndex = 280
        Me.z25.TabStop = False
        '
        'z27
        '
        Me.z27.BackColor = System.Drawing.Color.Lime
        Me.z27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z27.Location = New System.Drawing.Point(319, 1012)
        Me.z27.Name = "z27"
        Me.z27.Size = New System.Drawing.Size(10, 10)
        Me.z27.TabIndex = 279
        Me.z27.TabStop = False
        '
        'z23
        '
        Me.z23.BackColor = System.Drawing.Color.Lime
        Me.z23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z23.Location = New System.Drawing.Point(163, 899)
        Me.z23.Name = "z23"
        Me.z23.Size = New System.Drawing.Size(10, 10)
        Me.z23.TabIndex = 278
        Me.z23.TabStop = False
        '
        'z22
        '
        Me.z22.BackColor = System.Drawing.Color.Lime
        Me.z22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z22.Location = New System.Drawing.Point(7, 900)
        Me.z22.Name = "z22"
        Me.z22.Size = New System.Drawing.Size(10, 10)
        Me.z22.TabIndex = 277
        Me.z22.TabStop = False
        '
        'z24
        '
        Me.z24.BackColor = System.Drawing.Color.Lime
        Me.z24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z24.Location = New System.Drawing.Point(319, 899)
        Me.z24.Name = "z24"
        Me.z24.Size = New System.Drawing.Size(10, 10)
        Me.z24.TabIndex = 276
        Me.z24.TabStop = False
        '
        'z20
        '
        Me.z20.BackColor = System.Drawing.Color.Lime
        Me.z20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z20.Location = New System.Drawing.Point(163, 788)
        Me.z20.Name = "z20"
        Me.z20.Size = New System.Drawing.Size(10, 10)
        Me.z20.TabIndex = 275
        Me.z20.TabStop = False
        '
        'z19
        '
        Me.z19.BackColor = System.Drawing.Color.Lime
        Me.z19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z19.Location = New System.Drawing.Point(6, 788)
        Me.z19.Name = "z19"
        Me.z19.Size = New System.Drawing.Size(10, 10)
        Me.z19.TabIndex = 274
        Me.z19.TabStop = False
        '
        'z21
        '
        Me.z21.BackColor = System.Drawing.Color.Lime
        Me.z21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z21.Location = New System.Drawing.Point(319, 788)
        Me.z21.Name = "z21"
        Me.z21.Size = New System.Drawing.Size(10, 10)
        Me.z21.TabIndex = 273
        Me.z21.TabStop = False
        '
        'z17
        '
        Me.z17.BackColor = System.Drawing.Color.Lime
        Me.z17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z17.Location = New System.Drawing.Point(163, 675)
        Me.z17.Name = "z17"
        Me.z17.Size = New System.Drawing.Size(10, 10)
        Me.z17.TabIndex = 272
        Me.z17.TabStop = False
        '
        'z16
        '
        Me.z16.BackColor = System.Drawing.Color.Lime
        Me.z16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z16.Location = New System.Drawing.Point(7, 676)
        Me.z16.Name = "z16"
        Me.z16.Size = New System.Drawing.Size(10, 10)
        Me.z16.TabIndex = 271
        Me.z16.TabStop = False
        '
        'z18
        '
        Me.z18.BackColor = System.Drawing.Color.Lime
        Me.z18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z18.Location = New System.Drawing.Point(319, 675)
        Me.z18.Name = "z18"
        Me.z18.Size = New System.Drawing.Size(10, 10)
        Me.z18.TabIndex = 270
        Me.z18.TabStop = False
        '
        'z14
        '
        Me.z14.BackColor = System.Drawing.Color.Lime
        Me.z14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z14.Location = New System.Drawing.Point(163, 563)
        Me.z14.Name = "z14"
        Me.z14.Size = New System.Drawing.Size(10, 10)
        Me.z14.TabIndex = 269
        Me.z14.TabStop = False
        '
        'z13
        '
        Me.z13.BackColor = System.Drawing.Color.Lime
        Me.z13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z13.Location = New System.Drawing.Point(7, 564)
        Me.z13.Name = "z13"
        Me.z13.Size = New System.Drawing.Size(10, 10)
        Me.z13.TabIndex = 268
        Me.z13.TabStop = False
        '
        'z15
        '
        Me.z15.BackColor = System.Drawing.Color.Lime
        Me.z15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z15.Location = New System.Drawing.Point(319, 563)
        Me.z15.Name = "z15"
        Me.z15.Size = New System.Drawing.Size(10, 10)
        Me.z15.TabIndex = 267
        Me.z15.TabStop = False
        '
        'z11
        '
        Me.z11.BackColor = System.Drawing.Color.Lime
        Me.z11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z11.Location = New System.Drawing.Point(163, 452)
        Me.z11.Name = "z11"
        Me.z11.Size = New System.Drawing.Size(10, 10)
        Me.z11.TabIndex = 266
        Me.z11.TabStop = False
        '
        'z10
        '
        Me.z10.BackColor = System.Drawing.Color.Lime
        Me.z10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z10.Location = New System.Drawing.Point(7, 452)
        Me.z10.Name = "z10"
        Me.z10.Size = New System.Drawing.Size(10, 10)
        Me.z10.TabIndex = 265
        Me.z10.TabStop = False
        '
        'z12
        '
        Me.z12.BackColor = System.Drawing.Color.Lime
        Me.z12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z12.Location = New System.Drawing.Point(319, 452)
        Me.z12.Name = "z12"
        Me.z12.Size = New System.Drawing.Size(10, 10)
        Me.z12.TabIndex = 264
        Me.z12.TabStop = False
        '
        'z8
        '
        Me.z8.BackColor = System.Drawing.Color.Lime
        Me.z8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z8.Location = New System.Drawing.Point(163, 340)
        Me.z8.Name = "z8"
        Me.z8.Size = New System.Drawing.Size(10, 10)
        Me.z8.TabIndex = 263
        Me.z8.TabStop = False
        '
        'z7
        '
        Me.z7.BackColor = System.Drawing.Color.Lime
        Me.z7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z7.Location = New System.Drawing.Point(7, 340)
        Me.z7.Name = "z7"
        Me.z7.Size = New System.Drawing.Size(10, 10)
        Me.z7.TabIndex = 262
        Me.z7.TabStop = False
        '
        'z9
        '
        Me.z9.BackColor = System.Drawing.Color.Lime
        Me.z9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z9.Location = New System.Drawing.Point(319, 340)
        Me.z9.Name = "z9"
        Me.z9.Size = New System.Drawing.Size(10, 10)
        Me.z9.TabIndex = 261
        Me.z9.TabStop = False
        '
        'z5
        '
        Me.z5.BackColor = System.Drawing.Color.Lime
        Me.z5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z5.Location = New System.Drawing.Point(163, 227)
        Me.z5.Name = "z5"
        Me.z5.Size = New System.Drawing.Size(10, 10)
        Me.z5.TabIndex = 260
        Me.z5.TabStop = False
        '
        'z4
        '
        Me.z4.BackColor = System.Drawing.Color.Lime
        Me.z4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z4.Location = New System.Drawing.Point(7, 227)
        Me.z4.Name = "z4"
        Me.z4.Size = New System.Drawing.Size(10, 10)
        Me.z4.TabIndex = 259
        Me.z4.TabStop = False
        '
        'z2
        '
        Me.z2.BackColor = System.Drawing.Color.Lime
        Me.z2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2.Location = New System.Drawing.Point(163, 115)
        Me.z2.Name = "z2"
        Me.z2.Size = New System.Drawing.Size(10, 10)
        Me.z2.TabIndex = 238
        Me.z2.TabStop = False
        '
        'z6
        '
        Me.z6.BackColor = System.Drawing.Color.Lime
        Me.z6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z6.Location = New System.Drawing.Point(319, 228)
        Me.z6.Name = "z6"
        Me.z6.Size = New System.Drawing.Size(10, 10)
        Me.z6.TabIndex = 258
        Me.z6.TabStop = False
        '
        'z1
        '
        Me.z1.BackColor = System.Drawing.Color.Lime
        Me.z1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z1.Location = New System.Drawing.Point(7, 115)
        Me.z1.Name = "z1"
        Me.z1.Size = New System.Drawing.Size(10, 10)
        Me.z1.TabIndex = 237
        Me.z1.TabStop = False
        '
        'z3
        '
        Me.z3.BackColor = System.Drawing.Color.Lime
        Me.z3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z3.Location = New System.Drawing.Point(319, 115)
        Me.z3.Name = "z3"
        Me.z3.Size = New System.Drawing.Size(10, 10)
        Me.z3.TabIndex = 236
        Me.z3.TabStop = False
        '
        'k33
        '
        Me.k33.Image = CType(resources.GetObject("k33.Image"), System.Drawing.Image)
        Me.k33.Location = New System.Drawing.Point(319, 1139)
        Me.k33.Name = "k33"
        Me.k33.Size = New System.Drawing.Size(150, 107)
        Me.k33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k33.TabIndex = 143
        Me.k33.TabStop = False
        '
        'k31
        '
        Me.k31.Image = CType(resources.GetObject("k31.Image"), System.Drawing.Image)
        Me.k31.Location = New System.Drawing.Point(7, 1139)
        Me.k31.Name = "k31"
        Me.k31.Size = New System.Drawing.Size(150, 107)
        Me.k31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k31.TabIndex = 142
        Me.k31.TabStop = False
        '
        'k28
        '
        Me.k28.Image = CType(resources.GetObject("k28.Image"), System.Drawing.Image)
        Me.k28.Location = New System.Drawing.Point(7, 1027)
        Me.k28.Name = "k28"
        Me.k28.Size = New System.Drawing.Size(150, 107)
        Me.k28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k28.TabIndex = 141
        Me.k28.TabStop = False
        '
        'k30
        '
        Me.k30.Image = CType(resources.GetObject("k30.Image"), System.Drawing.Image)
        Me.k30.Location = New System.Drawing.Point(319, 1027)
        Me.k30.Name = "k30"
        Me.k30.Size = New System.Drawing.Size(150, 107)
        Me.k30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k30.TabIndex = 140
        Me.k30.TabStop = False
        '
        'k29
        '
        Me.k29.Image = CType(resources.GetObject("k29.Image"), System.Drawing.Image)
        Me.k29.Location = New System.Drawing.Point(163, 1027)
        Me.k29.Name = "k29"
        Me.k29.Size = New System.Drawing.Size(150, 107)
        Me.k29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k29.TabIndex = 139
        Me.k29.TabStop = False
        '
        'k27
        '
        Me.k27.Image = CType(resources.GetObject("k27.Image"), System.Drawing.Image)
        Me.k27.Location = New System.Drawing.Point(319, 915)
        Me.k27.Name = "k27"
        Me.k27.Size = New System.Drawing.Size(150, 107)
        Me.k27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k27.TabIndex = 138
        Me.k27.TabStop = False
        '
        'k32
        '
        Me.k32.Image = CType(resources.GetObject("k32.Image"), System.Drawing.Image)
        Me.k32.Location = New System.Drawing.Point(163, 1139)
        Me.k32.Name = "k32"
        Me.k32.Size = New System.Drawing.Size(150, 107)
        Me.k32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k32.TabIndex = 137
        Me.k32.TabStop = False
        '
        'k24
        '
        Me.k24.Image = CType(resources.GetObject("k24.Image"), System.Drawing.Image)
        Me.k24.Location = New System.Drawing.Point(319, 803)
        Me.k24.Name = "k24"
        Me.k24.Size = New System.Drawing.Size(150, 107)
        Me.k24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k24.TabIndex = 136
        Me.k24.TabStop = False
        '
        'k26
        '
        Me.k26.Image = CType(resources.GetObject("k26.Image"), System.Drawing.Image)
        Me.k26.Location = New System.Drawing.Point(163, 915)
        Me.k26.Name = "k26"
        Me.k26.Size = New System.Drawing.Size(150, 107)
        Me.k26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k26.TabIndex = 135
        Me.k26.TabStop = False
        '
        'k25
        '
        Me.k25.Image = CType(resources.GetObject("k25.Image"), System.Drawing.Image)
        Me.k25.Location = New System.Drawing.Point(7, 915)
        Me.k25.Name = "k25"
        Me.k25.Size = New System.Drawing.Size(150, 107)
        Me.k25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k25.TabIndex = 134
        Me.k25.TabStop = False
        '
        'k21
        '
        Me.k21.Image = CType(resources.GetObject("k21.Image"), System.Drawing.Image)
        Me.k21.Location = New System.Drawing.Point(319, 691)
        Me.k21.Name = "k21"
        Me.k21.Size = New System.Drawing.Size(150, 107)
        Me.k21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k21.TabIndex = 133
        Me.k21.TabStop = False
        '
        'k23
        '
        Me.k23.Image = CType(resources.GetObject("k23.Image"), System.Drawing.Image)
        Me.k23.Location = New System.Drawing.Point(163, 803)
        Me.k23.Name = "k23"
        Me.k23.Size = New System.Drawing.Size(150, 107)
        Me.k23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k23.TabIndex = 132
        Me.k23.TabStop = False
        '
        'k22
        '
        Me.k22.Image = CType(resources.GetObject("k22.Image"), System.Drawing.Image)
        Me.k22.Location = New System.Drawing.Point(7, 803)
        Me.k22.Name = "k22"
        Me.k22.Size = New System.Drawing.Size(150, 107)
        Me.k22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k22.TabIndex = 131
        Me.k22.TabStop = False
        '
        'k18
        '
        Me.k18.Image = CType(resources.GetObject("k18.Image"), System.Drawing.Image)
        Me.k18.Location = New System.Drawing.Point(319, 579)
        Me.k18.Name = "k18"
        Me.k18.Size = New System.Drawing.Size(150, 107)
        Me.k18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k18.TabIndex = 130
        Me.k18.TabStop = False
        '
        'k20
        '
        Me.k20.Image = CType(resources.GetObject("k20.Image"), System.Drawing.Image)
        Me.k20.Location = New System.Drawing.Point(163, 691)
        Me.k20.Name = "k20"
        Me.k20.Size = New System.Drawing.Size(150, 107)
        Me.k20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k20.TabIndex = 129
        Me.k20.TabStop = False
        '
        'k19
        '
        Me.k19.Image = CType(resources.GetObject("k19.Image"), System.Drawing.Image)
        Me.k19.Location = New System.Drawing.Point(7, 691)
        Me.k19.Name = "k19"
        Me.k19.Size = New System.Drawing.Size(150, 107)
        Me.k19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k19.TabIndex = 128
        Me.k19.TabStop = False
        '
        'k13
        '
        Me.k13.Image = CType(resources.GetObject("k13.Image"), System.Drawing.Image)
        Me.k13.Location = New System.Drawing.Point(7, 467)
        Me.k13.Name = "k13"
        Me.k13.Size = New System.Drawing.Size(150, 107)
        Me.k13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k13.TabIndex = 127
        Me.k13.TabStop = False
        '
        'k14
        '
        Me.k14.Image = CType(resources.GetObject("k14.Image"), System.Drawing.Image)
        Me.k14.Location = New System.Drawing.Point(163, 467)
        Me.k14.Name = "k14"
        Me.k14.Size = New System.Drawing.Size(150, 107)
        Me.k14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k14.TabIndex = 126
        Me.k14.TabStop = False
        '
        'k15
        '
        Me.k15.Image = CType(resources.GetObject("k15.Image"), System.Drawing.Image)
        Me.k15.Location = New System.Drawing.Point(319, 467)
        Me.k15.Name = "k15"
        Me.k15.Size = New System.Drawing.Size(150, 107)
        Me.k15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k15.TabIndex = 125
        Me.k15.TabStop = False
        '
        'k16
        '
        Me.k16.Image = CType(resources.GetObject("k16.Image"), System.Drawing.Image)
        Me.k16.Location = New System.Drawing.Point(7, 579)
        Me.k16.Name = "k16"
        Me.k16.Size = New System.Drawing.Size(150, 107)
        Me.k16.TabIndex = 123
        Me.k16.TabStop = False
        '
        'k17
        '
        Me.k17.Image = My.Resources.Resources.as_20_artdeco
        Me.k17.Location = New System.Drawing.Point(163, 579)
        Me.k17.Name = "k17"
        Me.k17.Size = New System.Drawing.Size(150, 107)
        Me.k17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k17.TabIndex = 124
        Me.k17.TabStop = False
        '
        'k9
        '
        Me.k9.Image = My.Resources.Resources.ti_prostokont
        Me.k9.Location = New System.Drawing.Point(319, 243)
        Me.k9.Name = "k9"
        Me.k9.Size = New System.Drawing.Size(150, 107)
        Me.k9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k9.TabIndex = 104
        Me.k9.TabStop = False
        '
        'k11
        '
        Me.k11.Image = My.Resources.Resources.ti_romb
        Me.k11.Location = New System.Drawing.Point(163, 355)
        Me.k11.Name = "k11"
        Me.k11.Size = New System.Drawing.Size(150, 107)
        Me.k11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k11.TabIndex = 103
        Me.k11.TabStop = False
        '
        'k10
        '
        Me.k10.Image = My.Resources.Resources.ti_trojkat
        Me.k10.Location = New System.Drawing.Point(7, 355)
        Me.k10.Name = "k10"
        Me.k10.Size = New System.Drawing.Size(150, 107)
        Me.k10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k10.TabIndex = 105
        Me.k10.TabStop = False
        '
        'k12
        '
        Me.k12.Image = My.Resources.Resources.ti_radiator
        Me.k12.Location = New System.Drawing.Point(319, 355)
        Me.k12.Name = "k12"
        Me.k12.Size = New System.Drawing.Size(150, 107)
        Me.k12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k12.TabIndex = 102
        Me.k12.TabStop = False
        '
        'k8
        '
        Me.k8.Image = My.Resources.Resources.ti_trapez_oz
        Me.k8.Location = New System.Drawing.Point(163, 243)
        Me.k8.Name = "k8"
        Me.k8.Size = New System.Drawing.Size(150, 107)
        Me.k8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k8.TabIndex = 106
        Me.k8.TabStop = False
        '
        'k7
        '
        Me.k7.Image = My.Resources.Resources.ti_trapez
        Me.k7.Location = New System.Drawing.Point(7, 243)
        Me.k7.Name = "k7"
        Me.k7.Size = New System.Drawing.Size(150, 107)
        Me.k7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k7.TabIndex = 107
        Me.k7.TabStop = False
        '
        'k6
        '
        Me.k6.Image = My.Resources.Resources.ti_lezka
        Me.k6.Location = New System.Drawing.Point(319, 131)
        Me.k6.Name = "k6"
        Me.k6.Size = New System.Drawing.Size(150, 107)
        Me.k6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k6.TabIndex = 101
        Me.k6.TabStop = False
        '
        'k5
        '
        Me.k5.Image = My.Resources.Resources.ti_stozek
        Me.k5.Location = New System.Drawing.Point(163, 131)
        Me.k5.Name = "k5"
        Me.k5.Size = New System.Drawing.Size(150, 107)
        Me.k5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k5.TabIndex = 100
        Me.k5.TabStop = False
        '
        'k4
        '
        Me.k4.Image = My.Resources.Resources.ti_kula
        Me.k4.Location = New System.Drawing.Point(7, 131)
        Me.k4.Name = "k4"
        Me.k4.Size = New System.Drawing.Size(150, 107)
        Me.k4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k4.TabIndex = 99
        Me.k4.TabStop = False
        '
        'k3
        '
        Me.k3.Image = My.Resources.Resources.ti_polkula
        Me.k3.Location = New System.Drawing.Point(319, 19)
        Me.k3.Name = "k3"
        Me.k3.Size = New System.Drawing.Size(150, 107)
        Me.k3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k3.TabIndex = 98
        Me.k3.TabStop = False
        '
        'k2
        '
        Me.k2.Image = My.Resources.Resources.ti_walec
        Me.k2.Location = New System.Drawing.Point(163, 19)
        Me.k2.Name = "k2"
        Me.k2.Size = New System.Drawing.Size(150, 107)
        Me.k2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2.TabIndex = 97
        Me.k2.TabStop = False
        '
        'k1
        '
        Me.k1.Image = My.Resources.Resources.ti_zaslepka
        Me.k1.Location = New System.Drawing.Point(7, 19)
        Me.k1.Name = "k1"
        Me.k1.Size = New System.Drawing.Size(150, 107)
        Me.k1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k1.TabIndex = 96
        Me.k1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.z2_16)
        Me.GroupBox2.Controls.Add(Me.k2_16)
        Me.GroupBox2.Controls.Add(Me.z2_6)
        Me.GroupBox2.Controls.Add(Me.z2_32)
        Me.GroupBox2.Controls.Add(Me.z2_2)
        Me.GroupBox2.Controls.Add(Me.z2_17)
        Me.GroupBox2.Controls.Add(Me.z2_31)
        Me.GroupBox2.Controls.Add(Me.z2_33)
        Me.GroupBox2.Controls.Add(Me.z2_29)
        Me.GroupBox2.Controls.Add(Me.z2_28)
        Me.GroupBox2.Controls.Add(Me.z2_30)
        Me.GroupBox2.Controls.Add(Me.z2_26)
        Me.GroupBox2.Controls.Add(Me.z2_25)
        Me.GroupBox2.Controls.Add(Me.z2_27)
        Me.GroupBox2.Controls.Add(Me.z2_23)
        Me.GroupBox2.Controls.Add(Me.z2_22)
        Me.GroupBox2.Controls.Add(Me.z2_24)
        Me.GroupBox2.Controls.Add(Me.z2_20)
        Me.GroupBox2.Controls.Add(Me.z2_19)
        Me.GroupBox2.Controls.Add(Me.z2_21)
        Me.GroupBox2.Controls.Add(Me.z2_1)
        Me.GroupBox2.Controls.Add(Me.z2_3)
        Me.GroupBox2.Controls.Add(Me.z2_5)
        Me.GroupBox2.Controls.Add(Me.z2_4)
        Me.GroupBox2.Controls.Add(Me.z2_8)
        Me.GroupBox2.Controls.Add(Me.z2_7)
        Me.GroupBox2.Controls.Add(Me.z2_9)
        Me.GroupBox2.Controls.Add(Me.z2_11)
        Me.GroupBox2.Controls.Add(Me.z2_10)
        Me.GroupBox2.Controls.Add(Me.z2_12)
        Me.GroupBox2.Controls.Add(Me.z2_14)
        Me.GroupBox2.Controls.Add(Me.z2_13)
        Me.GroupBox2.Controls.Add(Me.z2_15)
        Me.GroupBox2.Controls.Add(Me.k2_33)
        Me.GroupBox2.Controls.Add(Me.z2_18)
        Me.GroupBox2.Controls.Add(Me.k2_31)
        Me.GroupBox2.Controls.Add(Me.k2_32)
        Me.GroupBox2.Controls.Add(Me.k2_28)
        Me.GroupBox2.Controls.Add(Me.k2_30)
        Me.GroupBox2.Controls.Add(Me.k2_29)
        Me.GroupBox2.Controls.Add(Me.k2_27)
        Me.GroupBox2.Controls.Add(Me.k2_24)
        Me.GroupBox2.Controls.Add(Me.k2_26)
        Me.GroupBox2.Controls.Add(Me.k2_25)
        Me.GroupBox2.Controls.Add(Me.k2_21)
        Me.GroupBox2.Controls.Add(Me.k2_23)
        Me.GroupBox2.Controls.Add(Me.k2_22)
        Me.GroupBox2.Controls.Add(Me.k2_18)
        Me.GroupBox2.Controls.Add(Me.k2_20)
        Me.GroupBox2.Controls.Add(Me.k2_19)
        Me.GroupBox2.Controls.Add(Me.k2_13)
        Me.GroupBox2.Controls.Add(Me.k2_14)
        Me.GroupBox2.Controls.Add(Me.k2_17)
        Me.GroupBox2.Controls.Add(Me.k2_15)
        Me.GroupBox2.Controls.Add(Me.k2_9)
        Me.GroupBox2.Controls.Add(Me.k2_11)
        Me.GroupBox2.Controls.Add(Me.k2_10)
        Me.GroupBox2.Controls.Add(Me.k2_12)
        Me.GroupBox2.Controls.Add(Me.k2_8)
        Me.GroupBox2.Controls.Add(Me.k2_7)
        Me.GroupBox2.Controls.Add(Me.k2_6)
        Me.GroupBox2.Controls.Add(Me.k2_5)
        Me.GroupBox2.Controls.Add(Me.k2_4)
        Me.GroupBox2.Controls.Add(Me.k2_3)
        Me.GroupBox2.Controls.Add(Me.k2_2)
        Me.GroupBox2.Controls.Add(Me.k2_1)
        Me.GroupBox2.Location = New System.Drawing.Point(492, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(476, 1255)
        Me.GroupBox2.TabIndex = 71
        Me.GroupBox2.TabStop = False
        '
        'z2_16
        '
        Me.z2_16.BackColor = System.Drawing.Color.Lime
        Me.z2_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_16.Location = New System.Drawing.Point(7, 675)
        Me.z2_16.Name = "z2_16"
        Me.z2_16.Size = New System.Drawing.Size(10, 10)
        Me.z2_16.TabIndex = 241
        Me.z2_16.TabStop = False
        '
        'k2_16
        '
        Me.k2_16.Image = CType(resources.GetObject("k2_16.Image"), System.Drawing.Image)
        Me.k2_16.Location = New System.Drawing.Point(7, 578)
        Me.k2_16.Name = "k2_16"
        Me.k2_16.Size = New System.Drawing.Size(150, 107)
        Me.k2_16.TabIndex = 143
        Me.k2_16.TabStop = False
        '
        'z2_32
        '
        Me.z2_32.BackColor = System.Drawing.Color.Lime
        Me.z2_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_32.Location = New System.Drawing.Point(163, 1236)
        Me.z2_32.Name = "z2_32"
        Me.z2_32.Size = New System.Drawing.Size(10, 10)
        Me.z2_32.TabIndex = 272
        Me.z2_32.TabStop = False
        '
        'z2_2
        '
        Me.z2_2.BackColor = System.Drawing.Color.Lime
        Me.z2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_2.Location = New System.Drawing.Point(163, 114)
        Me.z2_2.Name = "z2_2"
        Me.z2_2.Size = New System.Drawing.Size(10, 10)
        Me.z2_2.TabIndex = 257
        Me.z2_2.TabStop = False
        '
        'z2_17
        '
        Me.z2_17.BackColor = System.Drawing.Color.Lime
        Me.z2_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_17.Location = New System.Drawing.Point(163, 675)
        Me.z2_17.Name = "z2_17"
        Me.z2_17.Size = New System.Drawing.Size(10, 10)
        Me.z2_17.TabIndex = 242
        Me.z2_17.TabStop = False
        '
        'z2_31
        '
        Me.z2_31.BackColor = System.Drawing.Color.Lime
        Me.z2_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_31.Location = New System.Drawing.Point(7, 1236)
        Me.z2_31.Name = "z2_31"
        Me.z2_31.Size = New System.Drawing.Size(10, 10)
        Me.z2_31.TabIndex = 271
        Me.z2_31.TabStop = False
        '
        'z2_33
        '
        Me.z2_33.BackColor = System.Drawing.Color.Lime
        Me.z2_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_33.Location = New System.Drawing.Point(319, 1235)
        Me.z2_33.Name = "z2_33"
        Me.z2_33.Size = New System.Drawing.Size(10, 10)
        Me.z2_33.TabIndex = 270
        Me.z2_33.TabStop = False
        '
        'z2_29
        '
        Me.z2_29.BackColor = System.Drawing.Color.Lime
        Me.z2_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_29.Location = New System.Drawing.Point(163, 1125)
        Me.z2_29.Name = "z2_29"
        Me.z2_29.Size = New System.Drawing.Size(10, 10)
        Me.z2_29.TabIndex = 269
        Me.z2_29.TabStop = False
        '
        'z2_28
        '
        Me.z2_28.BackColor = System.Drawing.Color.Lime
        Me.z2_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_28.Location = New System.Drawing.Point(7, 1123)
        Me.z2_28.Name = "z2_28"
        Me.z2_28.Size = New System.Drawing.Size(10, 10)
        Me.z2_28.TabIndex = 268
        Me.z2_28.TabStop = False
        '
        'z2_30
        '
        Me.z2_30.BackColor = System.Drawing.Color.Lime
        Me.z2_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_30.Location = New System.Drawing.Point(319, 1124)
        Me.z2_30.Name = "z2_30"
        Me.z2_30.Size = New System.Drawing.Size(10, 10)
        Me.z2_30.TabIndex = 267
        Me.z2_30.TabStop = False
        '
        'z2_26
        '
        Me.z2_26.BackColor = System.Drawing.Color.Lime
        Me.z2_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_26.Location = New System.Drawing.Point(163, 1011)
        Me.z2_26.Name = "z2_26"
        Me.z2_26.Size = New System.Drawing.Size(10, 10)
        Me.z2_26.TabIndex = 266
        Me.z2_26.TabStop = False
        '
        'z2_25
        '
        Me.z2_25.BackColor = System.Drawing.Color.Lime
        Me.z2_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_25.Location = New System.Drawing.Point(7, 1011)
        Me.z2_25.Name = "z2_25"
        Me.z2_25.Size = New System.Drawing.Size(10, 10)
        Me.z2_25.TabIndex = 265
        Me.z2_25.TabStop = False
        '
        'z2_27
        '
        Me.z2_27.BackColor = System.Drawing.Color.Lime
        Me.z2_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_27.Location = New System.Drawing.Point(319, 1012)
        Me.z2_27.Name = "z2_27"
        Me.z2_27.Size = New System.Drawing.Size(10, 10)
        Me.z2_27.TabIndex = 264
        Me.z2_27.TabStop = False
        '
        'z2_23
        '
        Me.z2_23.BackColor = System.Drawing.Color.Lime
        Me.z2_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_23.Location = New System.Drawing.Point(163, 900)
        Me.z2_23.Name = "z2_23"
        Me.z2_23.Size = New System.Drawing.Size(10, 10)
        Me.z2_23.TabIndex = 263
        Me.z2_23.TabStop = False
        '
        'z2_22
        '
        Me.z2_22.BackColor = System.Drawing.Color.Lime
        Me.z2_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_22.Location = New System.Drawing.Point(7, 899)
        Me.z2_22.Name = "z2_22"
        Me.z2_22.Size = New System.Drawing.Size(10, 10)
        Me.z2_22.TabIndex = 262
        Me.z2_22.TabStop = False
        '
        'z2_24
        '
        Me.z2_24.BackColor = System.Drawing.Color.Lime
        Me.z2_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_24.Location = New System.Drawing.Point(319, 900)
        Me.z2_24.Name = "z2_24"
        Me.z2_24.Size = New System.Drawing.Size(10, 10)
        Me.z2_24.TabIndex = 261
        Me.z2_24.TabStop = False
        '
        'z2_20
        '
        Me.z2_20.BackColor = System.Drawing.Color.Lime
        Me.z2_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_20.Location = New System.Drawing.Point(163, 788)
        Me.z2_20.Name = "z2_20"
        Me.z2_20.Size = New System.Drawing.Size(10, 10)
        Me.z2_20.TabIndex = 260
        Me.z2_20.TabStop = False
        '
        'z2_19
        '
        Me.z2_19.BackColor = System.Drawing.Color.Lime
        Me.z2_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_19.Location = New System.Drawing.Point(7, 788)
        Me.z2_19.Name = "z2_19"
        Me.z2_19.Size = New System.Drawing.Size(10, 10)
        Me.z2_19.TabIndex = 259
        Me.z2_19.TabStop = False
        '
        'z2_21
        '
        Me.z2_21.BackColor = System.Drawing.Color.Lime
        Me.z2_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_21.Location = New System.Drawing.Point(319, 788)
        Me.z2_21.Name = "z2_21"
        Me.z2_21.Size = New System.Drawing.Size(10, 10)
        Me.z2_21.TabIndex = 258
        Me.z2_21.TabStop = False
        '
        'z2_1
        '
        Me.z2_1.BackColor = System.Drawing.Color.Lime
        Me.z2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_1.Location = New System.Drawing.Point(7, 115)
        Me.z2_1.Name = "z2_1"
        Me.z2_1.Size = New System.Drawing.Size(10, 10)
        Me.z2_1.TabIndex = 256
        Me.z2_1.TabStop = False
        '
        'z2_3
        '
        Me.z2_3.BackColor = System.Drawing.Color.Lime
        Me.z2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_3.Location = New System.Drawing.Point(318, 116)
        Me.z2_3.Name = "z2_3"
        Me.z2_3.Size = New System.Drawing.Size(10, 10)
        Me.z2_3.TabIndex = 255
        Me.z2_3.TabStop = False
        '
        'z2_5
        '
        Me.z2_5.BackColor = System.Drawing.Color.Lime
        Me.z2_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_5.Location = New System.Drawing.Point(162, 228)
        Me.z2_5.Name = "z2_5"
        Me.z2_5.Size = New System.Drawing.Size(10, 10)
        Me.z2_5.TabIndex = 254
        Me.z2_5.TabStop = False
        '
        'z2_4
        '
        Me.z2_4.BackColor = System.Drawing.Color.Lime
        Me.z2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_4.Location = New System.Drawing.Point(7, 227)
        Me.z2_4.Name = "z2_4"
        Me.z2_4.Size = New System.Drawing.Size(10, 10)
        Me.z2_4.TabIndex = 253
        Me.z2_4.TabStop = False
        '
        'z2_8
        '
        Me.z2_8.BackColor = System.Drawing.Color.Lime
        Me.z2_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_8.Location = New System.Drawing.Point(163, 340)
        Me.z2_8.Name = "z2_8"
        Me.z2_8.Size = New System.Drawing.Size(10, 10)
        Me.z2_8.TabIndex = 251
        Me.z2_8.TabStop = False
        '
        'z2_7
        '
        Me.z2_7.BackColor = System.Drawing.Color.Lime
        Me.z2_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_7.Location = New System.Drawing.Point(7, 340)
        Me.z2_7.Name = "z2_7"
        Me.z2_7.Size = New System.Drawing.Size(10, 10)
        Me.z2_7.TabIndex = 250
        Me.z2_7.TabStop = False
        '
        'z2_9
        '
        Me.z2_9.BackColor = System.Drawing.Color.Lime
        Me.z2_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_9.Location = New System.Drawing.Point(319, 340)
        Me.z2_9.Name = "z2_9"
        Me.z2_9.Size = New System.Drawing.Size(10, 10)
        Me.z2_9.TabIndex = 249
        Me.z2_9.TabStop = False
        '
        'z2_11
        '
        Me.z2_11.BackColor = System.Drawing.Color.Lime
        Me.z2_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_11.Location = New System.Drawing.Point(163, 452)
        Me.z2_11.Name = "z2_11"
        Me.z2_11.Size = New System.Drawing.Size(10, 10)
        Me.z2_11.TabIndex = 248
        Me.z2_11.TabStop = False
        '
        'z2_10
        '
        Me.z2_10.BackColor = System.Drawing.Color.Lime
        Me.z2_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_10.Location = New System.Drawing.Point(7, 451)
        Me.z2_10.Name = "z2_10"
        Me.z2_10.Size = New System.Drawing.Size(10, 10)
        Me.z2_10.TabIndex = 247
        Me.z2_10.TabStop = False
        '
        'z2_12
        '
        Me.z2_12.BackColor = System.Drawing.Color.Lime
        Me.z2_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_12.Location = New System.Drawing.Point(319, 452)
        Me.z2_12.Name = "z2_12"
        Me.z2_12.Size = New System.Drawing.Size(10, 10)
        Me.z2_12.TabIndex = 246
        Me.z2_12.TabStop = False
        '
        'z2_14
        '
        Me.z2_14.BackColor = System.Drawing.Color.Lime
        Me.z2_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_14.Location = New System.Drawing.Point(162, 563)
        Me.z2_14.Name = "z2_14"
        Me.z2_14.Size = New System.Drawing.Size(10, 10)
        Me.z2_14.TabIndex = 245
        Me.z2_14.TabStop = False
        '
        'z2_13
        '
        Me.z2_13.BackColor = System.Drawing.Color.Lime
        Me.z2_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_13.Location = New System.Drawing.Point(7, 564)
        Me.z2_13.Name = "z2_13"
        Me.z2_13.Size = New System.Drawing.Size(10, 10)
        Me.z2_13.TabIndex = 244
        Me.z2_13.TabStop = False
        '
        'z2_15
        '
        Me.z2_15.BackColor = System.Drawing.Color.Lime
        Me.z2_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_15.Location = New System.Drawing.Point(318, 563)
        Me.z2_15.Name = "z2_15"
        Me.z2_15.Size = New System.Drawing.Size(10, 10)
        Me.z2_15.TabIndex = 243
        Me.z2_15.TabStop = False
        '
        'k2_33
        '
        Me.k2_33.Image = CType(resources.GetObject("k2_33.Image"), System.Drawing.Image)
        Me.k2_33.Location = New System.Drawing.Point(319, 1139)
        Me.k2_33.Name = "k2_33"
        Me.k2_33.Size = New System.Drawing.Size(150, 107)
        Me.k2_33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_33.TabIndex = 160
        Me.k2_33.TabStop = False
        '
        'z2_18
        '
        Me.z2_18.BackColor = System.Drawing.Color.Lime
        Me.z2_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_18.Location = New System.Drawing.Point(319, 676)
        Me.z2_18.Name = "z2_18"
        Me.z2_18.Size = New System.Drawing.Size(10, 10)
        Me.z2_18.TabIndex = 240
        Me.z2_18.TabStop = False
        '
        'k2_31
        '
        Me.k2_31.Image = CType(resources.GetObject("k2_31.Image"), System.Drawing.Image)
        Me.k2_31.Location = New System.Drawing.Point(7, 1139)
        Me.k2_31.Name = "k2_31"
        Me.k2_31.Size = New System.Drawing.Size(150, 107)
        Me.k2_31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_31.TabIndex = 159
        Me.k2_31.TabStop = False
        '
        'k2_32
        '
        Me.k2_32.Image = CType(resources.GetObject("k2_32.Image"), System.Drawing.Image)
        Me.k2_32.Location = New System.Drawing.Point(163, 1139)
        Me.k2_32.Name = "k2_32"
        Me.k2_32.Size = New System.Drawing.Size(150, 107)
        Me.k2_32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_32.TabIndex = 158
        Me.k2_32.TabStop = False
        '
        'k2_28
        '
        Me.k2_28.Image = CType(resources.GetObject("k2_28.Image"), System.Drawing.Image)
        Me.k2_28.Location = New System.Drawing.Point(7, 1027)
        Me.k2_28.Name = "k2_28"
        Me.k2_28.Size = New System.Drawing.Size(150, 107)
        Me.k2_28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_28.TabIndex = 157
        Me.k2_28.TabStop = False
        '
        'k2_30
        '
        Me.k2_30.Image = CType(resources.GetObject("k2_30.Image"), System.Drawing.Image)
        Me.k2_30.Location = New System.Drawing.Point(319, 1027)
        Me.k2_30.Name = "k2_30"
        Me.k2_30.Size = New System.Drawing.Size(150, 107)
        Me.k2_30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_30.TabIndex = 156
        Me.k2_30.TabStop = False
        '
        'k2_29
        '
        Me.k2_29.Image = CType(resources.GetObject("k2_29.Image"), System.Drawing.Image)
        Me.k2_29.Location = New System.Drawing.Point(163, 1027)
        Me.k2_29.Name = "k2_29"
        Me.k2_29.Size = New System.Drawing.Size(150, 107)
        Me.k2_29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_29.TabIndex = 155
        Me.k2_29.TabStop = False
        '
        'k2_27
        '
        Me.k2_27.Image = CType(resources.GetObject("k2_27.Image"), System.Drawing.Image)
        Me.k2_27.Location = New System.Drawing.Point(319, 915)
        Me.k2_27.Name = "k2_27"
        Me.k2_27.Size = New System.Drawing.Size(150, 107)
        Me.k2_27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_27.TabIndex = 154
        Me.k2_27.TabStop = False
        '
        'k2_24
        '
        Me.k2_24.Image = CType(resources.GetObject("k2_24.Image"), System.Drawing.Image)
        Me.k2_24.Location = New System.Drawing.Point(319, 803)
        Me.k2_24.Name = "k2_24"
        Me.k2_24.Size = New System.Drawing.Size(150, 107)
        Me.k2_24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_24.TabIndex = 153
        Me.k2_24.TabStop = False
        '
        'k2_26
        '
        Me.k2_26.Image = CType(resources.GetObject("k2_26.Image"), System.Drawing.Image)
        Me.k2_26.Location = New System.Drawing.Point(163, 915)
        Me.k2_26.Name = "k2_26"
        Me.k2_26.Size = New System.Drawing.Size(150, 107)
        Me.k2_26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_26.TabIndex = 152
        Me.k2_26.TabStop = False
        '
        'k2_25
        '
        Me.k2_25.Image = CType(resources.GetObject("k2_25.Image"), System.Drawing.Image)
        Me.k2_25.Location = New System.Drawing.Point(7, 915)
        Me.k2_25.Name = "k2_25"
        Me.k2_25.Size = New System.Drawing.Size(150, 107)
        Me.k2_25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_25.TabIndex = 151
        Me.k2_25.TabStop = False
        '
        'k2_21
        '
        Me.k2_21.Image = CType(resources.GetObject("k2_21.Image"), System.Drawing.Image)
        Me.k2_21.Location = New System.Drawing.Point(319, 691)
        Me.k2_21.Name = "k2_21"
        Me.k2_21.Size = New System.Drawing.Size(150, 107)
        Me.k2_21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_21.TabIndex = 150
        Me.k2_21.TabStop = False
        '
        'k2_23
        '
        Me.k2_23.Image = CType(resources.GetObject("k2_23.Image"), System.Drawing.Image)
        Me.k2_23.Location = New System.Drawing.Point(163, 803)
        Me.k2_23.Name = "k2_23"
        Me.k2_23.Size = New System.Drawing.Size(150, 107)
        Me.k2_23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_23.TabIndex = 149
        Me.k2_23.TabStop = False
        '
        'k2_22
        '
        Me.k2_22.Image = CType(resources.GetObject("k2_22.Image"), System.Drawing.Image)
        Me.k2_22.Location = New System.Drawing.Point(7, 803)
        Me.k2_22.Name = "k2_22"
        Me.k2_22.Size = New System.Drawing.Size(150, 107)
        Me.k2_22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_22.TabIndex = 148
        Me.k2_22.TabStop = False
        '
        'k2_18
        '
        Me.k2_18.Image = CType(resources.GetObject("k2_18.Image"), System.Drawing.Image)
        Me.k2_18.Location = New System.Drawing.Point(319, 579)
        Me.k2_18.Name = "k2_18"
        Me.k2_18.Size = New System.Drawing.Size(150, 107)
        Me.k2_18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_18.TabIndex = 147
        Me.k2_18.TabStop = False
        '
        'k2_20
        '
        Me.k2_20.Image = CType(resources.GetObject("k2_20.Image"), System.Drawing.Image)
        Me.k2_20.Location = New System.Drawing.Point(163, 691)
        Me.k2_20.Name = "k2_20"
        Me.k2_20.Size = New System.Drawing.Size(150, 107)
        Me.k2_20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_20.TabIndex = 146
        Me.k2_20.TabStop = False
        '
        'k2_19
        '
        Me.k2_19.Image = CType(resources.GetObject("k2_19.Image"), System.Drawing.Image)
        Me.k2_19.Location = New System.Drawing.Point(7, 691)
        Me.k2_19.Name = "k2_19"
        Me.k2_19.Size = New System.Drawing.Size(150, 107)
        Me.k2_19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_19.TabIndex = 145
        Me.k2_19.TabStop = False
        '
        'k2_13
        '
        Me.k2_13.Image = CType(resources.GetObject("k2_13.Image"), System.Drawing.Image)
        Me.k2_13.Location = New System.Drawing.Point(7, 467)
        Me.k2_13.Name = "k2_13"
        Me.k2_13.Size = New System.Drawing.Size(150, 107)
        Me.k2_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_13.TabIndex = 142
        Me.k2_13.TabStop = False
        '
        'k2_14
        '
        Me.k2_14.Image = CType(resources.GetObject("k2_14.Image"), System.Drawing.Image)
        Me.k2_14.Location = New System.Drawing.Point(162, 467)
        Me.k2_14.Name = "k2_14"
        Me.k2_14.Size = New System.Drawing.Size(150, 107)
        Me.k2_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_14.TabIndex = 141
        Me.k2_14.TabStop = False
        '
        'k2_17
        '
        Me.k2_17.Image = My.Resources.Resources.as_20_artdeco
        Me.k2_17.Location = New System.Drawing.Point(163, 578)
        Me.k2_17.Name = "k2_17"
        Me.k2_17.Size = New System.Drawing.Size(150, 107)
        Me.k2_17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_17.TabIndex = 144
        Me.k2_17.TabStop = False
        '
        'k2_15
        '
        Me.k2_15.Image = CType(resources.GetObject("k2_15.Image"), System.Drawing.Image)
        Me.k2_15.Location = New System.Drawing.Point(319, 467)
        Me.k2_15.Name = "k2_15"
        Me.k2_15.Size = New System.Drawing.Size(150, 107)
        Me.k2_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_15.TabIndex = 140
        Me.k2_15.TabStop = False
        '
        'k2_9
        '
        Me.k2_9.Image = My.Resources.Resources.ti_prostokont
        Me.k2_9.Location = New System.Drawing.Point(319, 243)
        Me.k2_9.Name = "k2_9"
        Me.k2_9.Size = New System.Drawing.Size(150, 107)
        Me.k2_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_9.TabIndex = 136
        Me.k2_9.TabStop = False
        '
        'k2_11
        '
        Me.k2_11.Image = My.Resources.Resources.ti_romb
        Me.k2_11.Location = New System.Drawing.Point(163, 355)
        Me.k2_11.Name = "k2_11"
        Me.k2_11.Size = New System.Drawing.Size(150, 107)
        Me.k2_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_11.TabIndex = 135
        Me.k2_11.TabStop = False
        '
        'k2_10
        '
        Me.k2_10.Image = My.Resources.Resources.ti_trojkat
        Me.k2_10.Location = New System.Drawing.Point(7, 355)
        Me.k2_10.Name = "k2_10"
        Me.k2_10.Size = New System.Drawing.Size(150, 107)
        Me.k2_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_10.TabIndex = 137
        Me.k2_10.TabStop = False
        '
        'k2_12
        '
        Me.k2_12.Image = My.Resources.Resources.ti_radiator
        Me.k2_12.Location = New System.Drawing.Point(319, 355)
        Me.k2_12.Name = "k2_12"
        Me.k2_12.Size = New System.Drawing.Size(150, 107)
        Me.k2_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_12.TabIndex = 134
        Me.k2_12.TabStop = False
        '
        'k2_8
        '
        Me.k2_8.Image = My.Resources.Resources.ti_trapez_oz
        Me.k2_8.Location = New System.Drawing.Point(163, 243)
        Me.k2_8.Name = "k2_8"
        Me.k2_8.Size = New System.Drawing.Size(150, 107)
        Me.k2_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_8.TabIndex = 138
        Me.k2_8.TabStop = False
        '
        'k2_7
        '
        Me.k2_7.Image = My.Resources.Resources.ti_trapez
        Me.k2_7.Location = New System.Drawing.Point(7, 243)
        Me.k2_7.Name = "k2_7"
        Me.k2_7.Size = New System.Drawing.Size(150, 107)
        Me.k2_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_7.TabIndex = 139
        Me.k2_7.TabStop = False
        '
        'k2_6
        '
        Me.k2_6.Image = My.Resources.Resources.ti_lezka
        Me.k2_6.Location = New System.Drawing.Point(318, 131)
        Me.k2_6.Name = "k2_6"
        Me.k2_6.Size = New System.Drawing.Size(150, 107)
        Me.k2_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_6.TabIndex = 133
        Me.k2_6.TabStop = False
        '
        'k2_5
        '
        Me.k2_5.Image = My.Resources.Resources.ti_stozek
        Me.k2_5.Location = New System.Drawing.Point(162, 130)
        Me.k2_5.Name = "k2_5"
        Me.k2_5.Size = New System.Drawing.Size(150, 107)
        Me.k2_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_5.TabIndex = 132
        Me.k2_5.TabStop = False
        '
        'k2_4
        '
        Me.k2_4.Image = My.Resources.Resources.ti_kula
        Me.k2_4.Location = New System.Drawing.Point(6, 130)
        Me.k2_4.Name = "k2_4"
        Me.k2_4.Size = New System.Drawing.Size(150, 107)
        Me.k2_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_4.TabIndex = 131
        Me.k2_4.TabStop = False
        '
        'k2_3
        '
        Me.k2_3.Image = My.Resources.Resources.ti_polkula
        Me.k2_3.Location = New System.Drawing.Point(318, 19)
        Me.k2_3.Name = "k2_3"
        Me.k2_3.Size = New System.Drawing.Size(150, 107)
        Me.k2_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_3.TabIndex = 130
        Me.k2_3.TabStop = False
        '
        'k2_2
        '
        Me.k2_2.Image = My.Resources.Resources.ti_walec
        Me.k2_2.Location = New System.Drawing.Point(163, 17)
        Me.k2_2.Name = "k2_2"
        Me.k2_2.Size = New System.Drawing.Size(150, 107)
        Me.k2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_2.TabIndex = 129
        Me.k2_2.TabStop = False
        '
        'k2_1
        '
        Me.k2_1.Image = My.Resources.Resources.ti_zaslepka
        Me.k2_1.Location = New System.Drawing.Point(7, 19)
        Me.k2_1.Name = "k2_1"
        Me.k2_1.Size = New System.Drawing.Size(150, 107)
        Me.k2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_1.TabIndex = 128
        Me.k2_1.TabStop = False
        '
        'z2_6
        '
        Me.z2_6.BackColor = System.Drawing.Color.Lime
        Me.z2_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z2_6.Location = New System.Drawing.Point(319, 227)
        Me.z2_6.Name = "z2_6"
        Me.z2_6.Size = New System.Drawing.Size(10, 10)
        Me.z2_6.TabIndex = 252
        Me.z2_6.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rodzaj_końcówki_2_txt)
        Me.GroupBox3.Controls.Add(Me.rodzaj_końcówki_1_txt)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 11)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1005, 41)
        Me.GroupBox3.TabIndex = 73
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "wybrane końcówki  ( komplety po  2 szt.)"
        '
        'rodzaj_końcówki_2_txt
        '
        Me.rodzaj_końcówki_2_txt.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rodzaj_końcówki_2_txt.ForeColor = System.Drawing.Color.Maroon
        Me.rodzaj_końcówki_2_txt.Location = New System.Drawing.Point(485, 16)
        Me.rodzaj_końcówki_2_txt.Name = "rodzaj_końcówki_2_txt"
        Me.rodzaj_końcówki_2_txt.Size = New System.Drawing.Size(424, 22)
        Me.rodzaj_końcówki_2_txt.TabIndex = 74
        Me.rodzaj_końcówki_2_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rodzaj_końcówki_1_txt
        '
        Me.rodzaj_końcówki_1_txt.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rodzaj_końcówki_1_txt.ForeColor = System.Drawing.Color.Maroon
        Me.rodzaj_końcówki_1_txt.Location = New System.Drawing.Point(9, 13)
        Me.rodzaj_końcówki_1_txt.Name = "rodzaj_końcówki_1_txt"
        Me.rodzaj_końcówki_1_txt.Size = New System.Drawing.Size(462, 22)
        Me.rodzaj_końcówki_1_txt.TabIndex = 73
        Me.rodzaj_końcówki_1_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(915, 14)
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
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'rura2Label
        '
        Me.rura2Label.Location = New System.Drawing.Point(506, 55)
        Me.rura2Label.Name = "rura2Label"
        Me.rura2Label.Size = New System.Drawing.Size(468, 13)
        Me.rura2Label.TabIndex = 75
        Me.rura2Label.Text = "Label1"
        Me.rura2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rura1Label
        '
        Me.rura1Label.Location = New System.Drawing.Point(12, 55)
        Me.rura1Label.Name = "rura1Label"
        Me.rura1Label.Size = New System.Drawing.Size(476, 13)
        Me.rura1Label.TabIndex = 76
        Me.rura1Label.Text = "Label1"
        Me.rura1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'końcówka_fi_20_20
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1028, 679)
        Me.ControlBox = False
        Me.Controls.Add(Me.rura1Label)
        Me.Controls.Add(Me.rura2Label)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.Name = "końcówka_fi_20_20"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "satyna ø 20/20"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.z32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.z2_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.z2_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
