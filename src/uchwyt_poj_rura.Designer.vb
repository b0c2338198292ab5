<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uchwyt_poj_rura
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uchwyt_poj_rura))
        Me.uchwyt_opis_txt = New System.Windows.Forms.Label
        Me.uchwyt_dł_ComboBox1 = New System.Windows.Forms.ComboBox
        Me.uchwyt_dł_txt = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.znacznik_7 = New System.Windows.Forms.PictureBox
        Me.znacznik_6 = New System.Windows.Forms.PictureBox
        Me.znacznik_5 = New System.Windows.Forms.PictureBox
        Me.znacznik_4 = New System.Windows.Forms.PictureBox
        Me.znacznik_3 = New System.Windows.Forms.PictureBox
        Me.znacznik_2 = New System.Windows.Forms.PictureBox
        Me.znacznik_1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.znacznik_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.znacznik_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.znacznik_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.znacznik_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.znacznik_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.znacznik_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.znacznik_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uchwyt_opis_txt
        '
        Me.uchwyt_opis_txt.Location = New System.Drawing.Point(14, 352)
        Me.uchwyt_opis_txt.Name = "uchwyt_opis_txt"
        Me.uchwyt_opis_txt.Size = New System.Drawing.Size(459, 20)
        Me.uchwyt_opis_txt.TabIndex = 7
        Me.uchwyt_opis_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uchwyt_dł_ComboBox1
        '
        Me.uchwyt_dł_ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uchwyt_dł_ComboBox1.FormattingEnabled = True
        Me.uchwyt_dł_ComboBox1.Location = New System.Drawing.Point(12, 375)
        Me.uchwyt_dł_ComboBox1.Name = "uchwyt_dł_ComboBox1"
        Me.uchwyt_dł_ComboBox1.Size = New System.Drawing.Size(149, 21)
        Me.uchwyt_dł_ComboBox1.TabIndex = 8
        '
        'uchwyt_dł_txt
        '
        Me.uchwyt_dł_txt.Location = New System.Drawing.Point(168, 379)
        Me.uchwyt_dł_txt.Name = "uchwyt_dł_txt"
        Me.uchwyt_dł_txt.Size = New System.Drawing.Size(150, 16)
        Me.uchwyt_dł_txt.TabIndex = 9
        Me.uchwyt_dł_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(324, 375)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(149, 21)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "zatwierdź"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(324, 12)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(150, 107)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 12
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(325, 125)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(150, 107)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 11
        Me.PictureBox8.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(168, 238)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(150, 107)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(12, 125)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(150, 107)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.wycena_łuku.My.Resources.Resources.poj_nakł_art
        Me.PictureBox3.Location = New System.Drawing.Point(168, 125)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(150, 107)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.wycena_łuku.My.Resources.Resources.poj_przel_clas
        Me.PictureBox2.Location = New System.Drawing.Point(168, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(150, 107)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.wycena_łuku.My.Resources.Resources.poj_nakł_clas
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 107)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'znacznik_7
        '
        Me.znacznik_7.BackColor = System.Drawing.Color.Lime
        Me.znacznik_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.znacznik_7.Location = New System.Drawing.Point(168, 335)
        Me.znacznik_7.Name = "znacznik_7"
        Me.znacznik_7.Size = New System.Drawing.Size(10, 10)
        Me.znacznik_7.TabIndex = 43
        Me.znacznik_7.TabStop = False
        '
        'znacznik_6
        '
        Me.znacznik_6.BackColor = System.Drawing.Color.Lime
        Me.znacznik_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.znacznik_6.Location = New System.Drawing.Point(325, 222)
        Me.znacznik_6.Name = "znacznik_6"
        Me.znacznik_6.Size = New System.Drawing.Size(10, 10)
        Me.znacznik_6.TabIndex = 42
        Me.znacznik_6.TabStop = False
        '
        'znacznik_5
        '
        Me.znacznik_5.BackColor = System.Drawing.Color.Lime
        Me.znacznik_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.znacznik_5.Location = New System.Drawing.Point(168, 222)
        Me.znacznik_5.Name = "znacznik_5"
        Me.znacznik_5.Size = New System.Drawing.Size(10, 10)
        Me.znacznik_5.TabIndex = 41
        Me.znacznik_5.TabStop = False
        '
        'znacznik_4
        '
        Me.znacznik_4.BackColor = System.Drawing.Color.Lime
        Me.znacznik_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.znacznik_4.Location = New System.Drawing.Point(12, 222)
        Me.znacznik_4.Name = "znacznik_4"
        Me.znacznik_4.Size = New System.Drawing.Size(10, 10)
        Me.znacznik_4.TabIndex = 40
        Me.znacznik_4.TabStop = False
        '
        'znacznik_3
        '
        Me.znacznik_3.BackColor = System.Drawing.Color.Lime
        Me.znacznik_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.znacznik_3.Location = New System.Drawing.Point(324, 109)
        Me.znacznik_3.Name = "znacznik_3"
        Me.znacznik_3.Size = New System.Drawing.Size(10, 10)
        Me.znacznik_3.TabIndex = 39
        Me.znacznik_3.TabStop = False
        '
        'znacznik_2
        '
        Me.znacznik_2.BackColor = System.Drawing.Color.Lime
        Me.znacznik_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.znacznik_2.Location = New System.Drawing.Point(168, 109)
        Me.znacznik_2.Name = "znacznik_2"
        Me.znacznik_2.Size = New System.Drawing.Size(10, 10)
        Me.znacznik_2.TabIndex = 38
        Me.znacznik_2.TabStop = False
        '
        'znacznik_1
        '
        Me.znacznik_1.BackColor = System.Drawing.Color.Lime
        Me.znacznik_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.znacznik_1.Location = New System.Drawing.Point(13, 108)
        Me.znacznik_1.Name = "znacznik_1"
        Me.znacznik_1.Size = New System.Drawing.Size(10, 10)
        Me.znacznik_1.TabIndex = 37
        Me.znacznik_1.TabStop = False
        '
        'uchwyt_poj_rura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(486, 400)
        Me.ControlBox = False
        Me.Controls.Add(Me.znacznik_7)
        Me.Controls.Add(Me.znacznik_6)
        Me.Controls.Add(Me.znacznik_5)
        Me.Controls.Add(Me.znacznik_4)
        Me.Controls.Add(Me.znacznik_3)
        Me.Controls.Add(Me.znacznik_2)
        Me.Controls.Add(Me.znacznik_1)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.uchwyt_dł_txt)
        Me.Controls.Add(Me.uchwyt_dł_ComboBox1)
        Me.Controls.Add(Me.uchwyt_opis_txt)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.MaximizeBox = False
        Me.Name = "uchwyt_poj_rura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Firma ""ALFA"""
        Me.TopMost = True
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.znacznik_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.znacznik_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.znacznik_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.znacznik_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.znacznik_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.znacznik_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.znacznik_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents uchwyt_opis_txt As System.Windows.Forms.Label
    Friend WithEvents uchwyt_dł_ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents uchwyt_dł_txt As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents znacznik_7 As System.Windows.Forms.PictureBox
    Friend WithEvents znacznik_6 As System.Windows.Forms.PictureBox
    Friend WithEvents znacznik_5 As System.Windows.Forms.PictureBox
    Friend WithEvents znacznik_4 As System.Windows.Forms.PictureBox
    Friend WithEvents znacznik_3 As System.Windows.Forms.PictureBox
    Friend WithEvents znacznik_2 As System.Windows.Forms.PictureBox
    Friend WithEvents znacznik_1 As System.Windows.Forms.PictureBox
End Class
