<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class końcówka_quadro_20_20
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
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.k2_9 = New System.Windows.Forms.PictureBox()
        Me.k2_8 = New System.Windows.Forms.PictureBox()
        Me.k2_6 = New System.Windows.Forms.PictureBox()
        Me.k2_3 = New System.Windows.Forms.PictureBox()
        Me.k2_4 = New System.Windows.Forms.PictureBox()
        Me.k2_2 = New System.Windows.Forms.PictureBox()
        Me.k2_7 = New System.Windows.Forms.PictureBox()
        Me.k2_5 = New System.Windows.Forms.PictureBox()
        Me.k2_1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.k9 = New System.Windows.Forms.PictureBox()
        Me.k8 = New System.Windows.Forms.PictureBox()
        Me.k6 = New System.Windows.Forms.PictureBox()
        Me.k3 = New System.Windows.Forms.PictureBox()
        Me.k4 = New System.Windows.Forms.PictureBox()
        Me.k2 = New System.Windows.Forms.PictureBox()
        Me.k7 = New System.Windows.Forms.PictureBox()
        Me.k5 = New System.Windows.Forms.PictureBox()
        Me.k1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rodzaj_końcówki_1_txt = New System.Windows.Forms.Label()
        Me.rodzaj_końcówki_2_txt = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2.SuspendLayout()
        CType(Me.k2_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.k9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.k2_9)
        Me.GroupBox2.Controls.Add(Me.k2_8)
        Me.GroupBox2.Controls.Add(Me.k2_6)
        Me.GroupBox2.Controls.Add(Me.k2_3)
        Me.GroupBox2.Controls.Add(Me.k2_4)
        Me.GroupBox2.Controls.Add(Me.k2_2)
        Me.GroupBox2.Controls.Add(Me.k2_7)
        Me.GroupBox2.Controls.Add(Me.k2_5)
        Me.GroupBox2.Controls.Add(Me.k2_1)
        Me.GroupBox2.Location = New System.Drawing.Point(492, 59)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(475, 367)
        Me.GroupBox2.TabIndex = 62
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "rura quadro, druga"
        '
        'k2_9
        '
        Me.k2_9.Image = My.Resources.Resources.qs2
        Me.k2_9.Location = New System.Drawing.Point(318, 245)
        Me.k2_9.Name = "k2_9"
        Me.k2_9.Size = New System.Drawing.Size(150, 107)
        Me.k2_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_9.TabIndex = 48
        Me.k2_9.TabStop = False
        '
        'k2_8
        '
        Me.k2_8.Image = My.Resources.Resources.qs1
        Me.k2_8.Location = New System.Drawing.Point(162, 245)
        Me.k2_8.Name = "k2_8"
        Me.k2_8.Size = New System.Drawing.Size(150, 107)
        Me.k2_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_8.TabIndex = 47
        Me.k2_8.TabStop = False
        '
        'k2_6
        '
        Me.k2_6.Image = My.Resources.Resources.q6
        Me.k2_6.Location = New System.Drawing.Point(318, 132)
        Me.k2_6.Name = "k2_6"
        Me.k2_6.Size = New System.Drawing.Size(150, 107)
        Me.k2_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_6.TabIndex = 46
        Me.k2_6.TabStop = False
        '
        'k2_3
        '
        Me.k2_3.Image = My.Resources.Resources.q3
        Me.k2_3.Location = New System.Drawing.Point(318, 19)
        Me.k2_3.Name = "k2_3"
        Me.k2_3.Size = New System.Drawing.Size(150, 107)
        Me.k2_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_3.TabIndex = 45
        Me.k2_3.TabStop = False
        '
        'k2_4
        '
        Me.k2_4.Image = My.Resources.Resources.q4
        Me.k2_4.Location = New System.Drawing.Point(6, 132)
        Me.k2_4.Name = "k2_4"
        Me.k2_4.Size = New System.Drawing.Size(150, 107)
        Me.k2_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_4.TabIndex = 44
        Me.k2_4.TabStop = False
        '
        'k2_2
        '
        Me.k2_2.Image = My.Resources.Resources.q2
        Me.k2_2.Location = New System.Drawing.Point(162, 19)
        Me.k2_2.Name = "k2_2"
        Me.k2_2.Size = New System.Drawing.Size(150, 107)
        Me.k2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_2.TabIndex = 38
        Me.k2_2.TabStop = False
        '
        'k2_7
        '
        Me.k2_7.Image = My.Resources.Resources.q7
        Me.k2_7.Location = New System.Drawing.Point(6, 245)
        Me.k2_7.Name = "k2_7"
        Me.k2_7.Size = New System.Drawing.Size(150, 107)
        Me.k2_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_7.TabIndex = 34
        Me.k2_7.TabStop = False
        '
        'k2_5
        '
        Me.k2_5.Image = My.Resources.Resources.q5
        Me.k2_5.Location = New System.Drawing.Point(162, 132)
        Me.k2_5.Name = "k2_5"
        Me.k2_5.Size = New System.Drawing.Size(150, 107)
        Me.k2_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_5.TabIndex = 39
        Me.k2_5.TabStop = False
        '
        'k2_1
        '
        Me.k2_1.Image = My.Resources.Resources.q1
        Me.k2_1.Location = New System.Drawing.Point(6, 19)
        Me.k2_1.Name = "k2_1"
        Me.k2_1.Size = New System.Drawing.Size(150, 107)
        Me.k2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2_1.TabIndex = 32
        Me.k2_1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.k9)
        Me.GroupBox1.Controls.Add(Me.k8)
        Me.GroupBox1.Controls.Add(Me.k6)
        Me.GroupBox1.Controls.Add(Me.k3)
        Me.GroupBox1.Controls.Add(Me.k4)
        Me.GroupBox1.Controls.Add(Me.k2)
        Me.GroupBox1.Controls.Add(Me.k7)
        Me.GroupBox1.Controls.Add(Me.k5)
        Me.GroupBox1.Controls.Add(Me.k1)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 59)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(476, 367)
        Me.GroupBox1.TabIndex = 61
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "rura quadro, pierwsza"
        '
        'k9
        '
        Me.k9.Image = My.Resources.Resources.qs2
        Me.k9.Location = New System.Drawing.Point(318, 244)
        Me.k9.Name = "k9"
        Me.k9.Size = New System.Drawing.Size(150, 107)
        Me.k9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k9.TabIndex = 48
        Me.k9.TabStop = False
        '
        'k8
        '
        Me.k8.Image = My.Resources.Resources.qs1
        Me.k8.Location = New System.Drawing.Point(162, 245)
        Me.k8.Name = "k8"
        Me.k8.Size = New System.Drawing.Size(150, 107)
        Me.k8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k8.TabIndex = 47
        Me.k8.TabStop = False
        '
        'k6
        '
        Me.k6.Image = My.Resources.Resources.q6
        Me.k6.Location = New System.Drawing.Point(318, 131)
        Me.k6.Name = "k6"
        Me.k6.Size = New System.Drawing.Size(150, 107)
        Me.k6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k6.TabIndex = 46
        Me.k6.TabStop = False
        '
        'k3
        '
        Me.k3.Image = My.Resources.Resources.q3
        Me.k3.Location = New System.Drawing.Point(318, 19)
        Me.k3.Name = "k3"
        Me.k3.Size = New System.Drawing.Size(150, 107)
        Me.k3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k3.TabIndex = 45
        Me.k3.TabStop = False
        '
        'k4
        '
        Me.k4.Image = My.Resources.Resources.q4
        Me.k4.Location = New System.Drawing.Point(6, 132)
        Me.k4.Name = "k4"
        Me.k4.Size = New System.Drawing.Size(150, 107)
        Me.k4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k4.TabIndex = 44
        Me.k4.TabStop = False
        '
        'k2
        '
        Me.k2.Image = My.Resources.Resources.q2
        Me.k2.Location = New System.Drawing.Point(162, 19)
        Me.k2.Name = "k2"
        Me.k2.Size = New System.Drawing.Size(150, 107)
        Me.k2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2.TabIndex = 38
        Me.k2.TabStop = False
        '
        'k7
        '
        Me.k7.Image = My.Resources.Resources.q7
        Me.k7.Location = New System.Drawing.Point(6, 245)
        Me.k7.Name = "k7"
        Me.k7.Size = New System.Drawing.Size(150, 107)
        Me.k7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k7.TabIndex = 34
        Me.k7.TabStop = False
        '
        'k5
        '
        Me.k5.Image = My.Resources.Resources.q5
        Me.k5.Location = New System.Drawing.Point(162, 132)
        Me.k5.Name = "k5"
        Me.k5.Size = New System.Drawing.Size(150, 107)
        Me.k5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k5.TabIndex = 39
        Me.k5.TabStop = False
        '
        'k1
        '
        Me.k1.Image = My.Resources.Resources.q1
        Me.k1.Location = New System.Drawing.Point(6, 19)
        Me.k1.Name = "k1"
        Me.k1.Size = New System.Drawing.Size(150, 107)
        Me.k1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k1.TabIndex = 32
        Me.k1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rodzaj_końcówki_1_txt)
        Me.GroupBox3.Controls.Add(Me.rodzaj_końcówki_2_txt)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(960, 41)
        Me.GroupBox3.TabIndex = 74
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "wybrane końcówki  ( komplety po  2 szt.)"
        '
        'rodzaj_końcówki_1_txt
        '
        Me.rodzaj_końcówki_1_txt.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rodzaj_końcówki_1_txt.ForeColor = System.Drawing.Color.Maroon
        Me.rodzaj_końcówki_1_txt.Location = New System.Drawing.Point(3, 13)
        Me.rodzaj_końcówki_1_txt.Name = "rodzaj_końcówki_1_txt"
        Me.rodzaj_końcówki_1_txt.Size = New System.Drawing.Size(462, 22)
        Me.rodzaj_końcówki_1_txt.TabIndex = 73
        Me.rodzaj_końcówki_1_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rodzaj_końcówki_2_txt
        '
        Me.rodzaj_końcówki_2_txt.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rodzaj_końcówki_2_txt.ForeColor = System.Drawing.Color.Maroon
        Me.rodzaj_końcówki_2_txt.Location = New System.Drawing.Point(485, 16)
        Me.rodzaj_końcówki_2_txt.Name = "rodzaj_końcówki_2_txt"
        Me.rodzaj_końcówki_2_txt.Size = New System.Drawing.Size(372, 22)
        Me.rodzaj_końcówki_2_txt.TabIndex = 74
        Me.rodzaj_końcówki_2_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(866, 14)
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
        'końcówka_quadro_20_20
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(979, 466)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Name = "końcówka_quadro_20_20"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "końcówka_quadro_20_20"
        Me.TopMost = True
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.k2_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.k9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents k2_4 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_2 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_7 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_5 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents k4 As System.Windows.Forms.PictureBox
    Friend WithEvents k2 As System.Windows.Forms.PictureBox
    Friend WithEvents k7 As System.Windows.Forms.PictureBox
    Friend WithEvents k5 As System.Windows.Forms.PictureBox
    Friend WithEvents k1 As System.Windows.Forms.PictureBox
    Friend WithEvents k9 As System.Windows.Forms.PictureBox
    Friend WithEvents k8 As System.Windows.Forms.PictureBox
    Friend WithEvents k6 As System.Windows.Forms.PictureBox
    Friend WithEvents k3 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_9 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_8 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_6 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_3 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rodzaj_końcówki_1_txt As System.Windows.Forms.Label
    Friend WithEvents rodzaj_końcówki_2_txt As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
