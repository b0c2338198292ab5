<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class końcówka_techno_fi_16_16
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(końcówka_techno_fi_16_16))
        Me.k2_5 = New System.Windows.Forms.PictureBox
        Me.k2 = New System.Windows.Forms.PictureBox
        Me.k4 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.k3 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.k8 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.k5 = New System.Windows.Forms.PictureBox
        Me.k6 = New System.Windows.Forms.PictureBox
        Me.k7 = New System.Windows.Forms.PictureBox
        Me.k1 = New System.Windows.Forms.PictureBox
        Me.k2_2 = New System.Windows.Forms.PictureBox
        Me.k2_7 = New System.Windows.Forms.PictureBox
        Me.k2_4 = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.k2_3 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.k2_8 = New System.Windows.Forms.PictureBox
        Me.k2_6 = New System.Windows.Forms.PictureBox
        Me.k2_1 = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rodzaj_końcówki_2_txt = New System.Windows.Forms.Label
        Me.rodzaj_końcówki_1_txt = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.k2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'k2_5
        '
        Me.k2_5.Image = My.Resources.Resources.ti_16_trapez
        Me.k2_5.Location = New System.Drawing.Point(162, 132)
        Me.k2_5.Name = "k2_5"
        Me.k2_5.Size = New System.Drawing.Size(150, 107)
        Me.k2_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_5.TabIndex = 28
        Me.k2_5.TabStop = False
        '
        'k2
        '
        Me.k2.Image = My.Resources.Resources.ti_16_polkula
        Me.k2.Location = New System.Drawing.Point(161, 19)
        Me.k2.Name = "k2"
        Me.k2.Size = New System.Drawing.Size(150, 107)
        Me.k2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2.TabIndex = 23
        Me.k2.TabStop = False
        '
        'k4
        '
        Me.k4.Image = My.Resources.Resources.ti_16_radiator
        Me.k4.Location = New System.Drawing.Point(5, 132)
        Me.k4.Name = "k4"
        Me.k4.Size = New System.Drawing.Size(150, 107)
        Me.k4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k4.TabIndex = 24
        Me.k4.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.PictureBox14)
        Me.GroupBox1.Controls.Add(Me.PictureBox5)
        Me.GroupBox1.Controls.Add(Me.PictureBox15)
        Me.GroupBox1.Controls.Add(Me.PictureBox6)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.k3)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.k8)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.k5)
        Me.GroupBox1.Controls.Add(Me.k6)
        Me.GroupBox1.Controls.Add(Me.k2)
        Me.GroupBox1.Controls.Add(Me.k7)
        Me.GroupBox1.Controls.Add(Me.k4)
        Me.GroupBox1.Controls.Add(Me.k1)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 59)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(474, 359)
        Me.GroupBox1.TabIndex = 76
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "rura ø 16, pierwsza"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Lime
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(318, 229)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox4.TabIndex = 259
        Me.PictureBox4.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Lime
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox14.Location = New System.Drawing.Point(162, 342)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox14.TabIndex = 267
        Me.PictureBox14.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Lime
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(162, 229)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox5.TabIndex = 258
        Me.PictureBox5.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Lime
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Location = New System.Drawing.Point(6, 342)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox15.TabIndex = 266
        Me.PictureBox15.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Lime
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(6, 229)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox6.TabIndex = 257
        Me.PictureBox6.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Lime
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(318, 116)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox3.TabIndex = 256
        Me.PictureBox3.TabStop = False
        '
        'k3
        '
        Me.k3.Image = My.Resources.Resources.ta_16_trapez_ozd
        Me.k3.Location = New System.Drawing.Point(317, 19)
        Me.k3.Name = "k3"
        Me.k3.Size = New System.Drawing.Size(150, 107)
        Me.k3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k3.TabIndex = 82
        Me.k3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Lime
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(162, 116)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox1.TabIndex = 255
        Me.PictureBox1.TabStop = False
        '
        'k8
        '
        Me.k8.Image = CType(resources.GetObject("k8.Image"), System.Drawing.Image)
        Me.k8.Location = New System.Drawing.Point(162, 245)
        Me.k8.Name = "k8"
        Me.k8.Size = New System.Drawing.Size(150, 107)
        Me.k8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k8.TabIndex = 81
        Me.k8.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Lime
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(6, 116)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox2.TabIndex = 254
        Me.PictureBox2.TabStop = False
        '
        'k5
        '
        Me.k5.Image = My.Resources.Resources.ti_16_trapez
        Me.k5.Location = New System.Drawing.Point(161, 132)
        Me.k5.Name = "k5"
        Me.k5.Size = New System.Drawing.Size(150, 107)
        Me.k5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k5.TabIndex = 28
        Me.k5.TabStop = False
        '
        'k6
        '
        Me.k6.Image = CType(resources.GetObject("k6.Image"), System.Drawing.Image)
        Me.k6.Location = New System.Drawing.Point(317, 132)
        Me.k6.Name = "k6"
        Me.k6.Size = New System.Drawing.Size(150, 107)
        Me.k6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k6.TabIndex = 80
        Me.k6.TabStop = False
        '
        'k7
        '
        Me.k7.Image = My.Resources.Resources.ti_16_walec
        Me.k7.Location = New System.Drawing.Point(6, 245)
        Me.k7.Name = "k7"
        Me.k7.Size = New System.Drawing.Size(150, 107)
        Me.k7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k7.TabIndex = 19
        Me.k7.TabStop = False
        '
        'k1
        '
        Me.k1.Image = My.Resources.Resources.ti_16_kula
        Me.k1.Location = New System.Drawing.Point(5, 19)
        Me.k1.Name = "k1"
        Me.k1.Size = New System.Drawing.Size(150, 107)
        Me.k1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k1.TabIndex = 17
        Me.k1.TabStop = False
        '
        'k2_2
        '
        Me.k2_2.Image = My.Resources.Resources.ti_16_polkula
        Me.k2_2.Location = New System.Drawing.Point(162, 19)
        Me.k2_2.Name = "k2_2"
        Me.k2_2.Size = New System.Drawing.Size(150, 107)
        Me.k2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_2.TabIndex = 23
        Me.k2_2.TabStop = False
        '
        'k2_7
        '
        Me.k2_7.Image = My.Resources.Resources.ti_16_walec
        Me.k2_7.Location = New System.Drawing.Point(6, 245)
        Me.k2_7.Name = "k2_7"
        Me.k2_7.Size = New System.Drawing.Size(150, 107)
        Me.k2_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_7.TabIndex = 19
        Me.k2_7.TabStop = False
        '
        'k2_4
        '
        Me.k2_4.Image = My.Resources.Resources.ti_16_radiator
        Me.k2_4.Location = New System.Drawing.Point(6, 132)
        Me.k2_4.Name = "k2_4"
        Me.k2_4.Size = New System.Drawing.Size(150, 107)
        Me.k2_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_4.TabIndex = 24
        Me.k2_4.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox10)
        Me.GroupBox2.Controls.Add(Me.PictureBox17)
        Me.GroupBox2.Controls.Add(Me.PictureBox18)
        Me.GroupBox2.Controls.Add(Me.PictureBox11)
        Me.GroupBox2.Controls.Add(Me.PictureBox12)
        Me.GroupBox2.Controls.Add(Me.PictureBox7)
        Me.GroupBox2.Controls.Add(Me.PictureBox8)
        Me.GroupBox2.Controls.Add(Me.k2_3)
        Me.GroupBox2.Controls.Add(Me.PictureBox9)
        Me.GroupBox2.Controls.Add(Me.k2_8)
        Me.GroupBox2.Controls.Add(Me.k2_6)
        Me.GroupBox2.Controls.Add(Me.k2_5)
        Me.GroupBox2.Controls.Add(Me.k2_2)
        Me.GroupBox2.Controls.Add(Me.k2_7)
        Me.GroupBox2.Controls.Add(Me.k2_4)
        Me.GroupBox2.Controls.Add(Me.k2_1)
        Me.GroupBox2.Location = New System.Drawing.Point(487, 59)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(488, 359)
        Me.GroupBox2.TabIndex = 77
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "rura ø 16, druga"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Lime
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Location = New System.Drawing.Point(321, 229)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox10.TabIndex = 265
        Me.PictureBox10.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Lime
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.Location = New System.Drawing.Point(162, 342)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox17.TabIndex = 270
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Lime
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.Location = New System.Drawing.Point(6, 342)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox18.TabIndex = 269
        Me.PictureBox18.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Lime
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Location = New System.Drawing.Point(162, 229)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox11.TabIndex = 264
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Lime
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Location = New System.Drawing.Point(6, 229)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox12.TabIndex = 263
        Me.PictureBox12.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Lime
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(321, 116)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox7.TabIndex = 262
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Lime
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(162, 116)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox8.TabIndex = 261
        Me.PictureBox8.TabStop = False
        '
        'k2_3
        '
        Me.k2_3.Image = My.Resources.Resources.ta_16_trapez_ozd
        Me.k2_3.Location = New System.Drawing.Point(321, 19)
        Me.k2_3.Name = "k2_3"
        Me.k2_3.Size = New System.Drawing.Size(150, 107)
        Me.k2_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_3.TabIndex = 79
        Me.k2_3.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Lime
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Location = New System.Drawing.Point(6, 116)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox9.TabIndex = 260
        Me.PictureBox9.TabStop = False
        '
        'k2_8
        '
        Me.k2_8.Image = CType(resources.GetObject("k2_8.Image"), System.Drawing.Image)
        Me.k2_8.Location = New System.Drawing.Point(162, 245)
        Me.k2_8.Name = "k2_8"
        Me.k2_8.Size = New System.Drawing.Size(150, 107)
        Me.k2_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_8.TabIndex = 78
        Me.k2_8.TabStop = False
        '
        'k2_6
        '
        Me.k2_6.Image = CType(resources.GetObject("k2_6.Image"), System.Drawing.Image)
        Me.k2_6.Location = New System.Drawing.Point(321, 132)
        Me.k2_6.Name = "k2_6"
        Me.k2_6.Size = New System.Drawing.Size(150, 107)
        Me.k2_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_6.TabIndex = 77
        Me.k2_6.TabStop = False
        '
        'k2_1
        '
        Me.k2_1.Image = My.Resources.Resources.ti_16_kula
        Me.k2_1.Location = New System.Drawing.Point(6, 19)
        Me.k2_1.Name = "k2_1"
        Me.k2_1.Size = New System.Drawing.Size(150, 107)
        Me.k2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_1.TabIndex = 17
        Me.k2_1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rodzaj_końcówki_2_txt)
        Me.GroupBox3.Controls.Add(Me.rodzaj_końcówki_1_txt)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(963, 41)
        Me.GroupBox3.TabIndex = 80
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "wybrane końcówki  ( komplety po  2 szt.)"
        '
        'rodzaj_końcówki_2_txt
        '
        Me.rodzaj_końcówki_2_txt.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rodzaj_końcówki_2_txt.ForeColor = System.Drawing.Color.Maroon
        Me.rodzaj_końcówki_2_txt.Location = New System.Drawing.Point(485, 16)
        Me.rodzaj_końcówki_2_txt.Name = "rodzaj_końcówki_2_txt"
        Me.rodzaj_końcówki_2_txt.Size = New System.Drawing.Size(382, 22)
        Me.rodzaj_końcówki_2_txt.TabIndex = 74
        Me.rodzaj_końcówki_2_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rodzaj_końcówki_1_txt
        '
        Me.rodzaj_końcówki_1_txt.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rodzaj_końcówki_1_txt.ForeColor = System.Drawing.Color.Maroon
        Me.rodzaj_końcówki_1_txt.Location = New System.Drawing.Point(9, 16)
        Me.rodzaj_końcówki_1_txt.Name = "rodzaj_końcówki_1_txt"
        Me.rodzaj_końcówki_1_txt.Size = New System.Drawing.Size(462, 22)
        Me.rodzaj_końcówki_1_txt.TabIndex = 73
        Me.rodzaj_końcówki_1_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(873, 14)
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
        'końcówka_techno_fi_16_16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(986, 425)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.MaximizeBox = False
        Me.Name = "końcówka_techno_fi_16_16"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TECHNO inox ø 16/16"
        Me.TopMost = True
        CType(Me.k2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents k2_5 As System.Windows.Forms.PictureBox
    Friend WithEvents k2 As System.Windows.Forms.PictureBox
    Friend WithEvents k4 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents k5 As System.Windows.Forms.PictureBox
    Friend WithEvents k7 As System.Windows.Forms.PictureBox
    Friend WithEvents k1 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_2 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_7 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_4 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents k2_1 As System.Windows.Forms.PictureBox
    Friend WithEvents k3 As System.Windows.Forms.PictureBox
    Friend WithEvents k8 As System.Windows.Forms.PictureBox
    Friend WithEvents k6 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_3 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_8 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_6 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rodzaj_końcówki_2_txt As System.Windows.Forms.Label
    Friend WithEvents rodzaj_końcówki_1_txt As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
End Class
