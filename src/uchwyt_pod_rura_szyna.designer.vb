<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uchwyt_pod_rura_szyna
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uchwyt_pod_rura_szyna))
        Me.Button1 = New System.Windows.Forms.Button
        Me.uchwyt_dł_txt = New System.Windows.Forms.Label
        Me.uchwyt_dł_ComboBox1 = New System.Windows.Forms.ComboBox
        Me.uchwyt_opis_txt = New System.Windows.Forms.Label
        Me.legenda_niedostępny = New System.Windows.Forms.Label
        Me.legenda_dostępny = New System.Windows.Forms.Label
        Me.legenda2 = New System.Windows.Forms.PictureBox
        Me.legenda1 = New System.Windows.Forms.PictureBox
        Me.znacznik_2 = New System.Windows.Forms.PictureBox
        Me.znacznik_1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.legenda2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.legenda1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.znacznik_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.znacznik_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(315, 156)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(149, 21)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "zatwierdź"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'uchwyt_dł_txt
        '
        Me.uchwyt_dł_txt.Location = New System.Drawing.Point(159, 160)
        Me.uchwyt_dł_txt.Name = "uchwyt_dł_txt"
        Me.uchwyt_dł_txt.Size = New System.Drawing.Size(150, 16)
        Me.uchwyt_dł_txt.TabIndex = 39
        Me.uchwyt_dł_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uchwyt_dł_ComboBox1
        '
        Me.uchwyt_dł_ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uchwyt_dł_ComboBox1.FormattingEnabled = True
        Me.uchwyt_dł_ComboBox1.Location = New System.Drawing.Point(3, 156)
        Me.uchwyt_dł_ComboBox1.Name = "uchwyt_dł_ComboBox1"
        Me.uchwyt_dł_ComboBox1.Size = New System.Drawing.Size(149, 21)
        Me.uchwyt_dł_ComboBox1.TabIndex = 38
        '
        'uchwyt_opis_txt
        '
        Me.uchwyt_opis_txt.Location = New System.Drawing.Point(5, 133)
        Me.uchwyt_opis_txt.Name = "uchwyt_opis_txt"
        Me.uchwyt_opis_txt.Size = New System.Drawing.Size(459, 20)
        Me.uchwyt_opis_txt.TabIndex = 37
        Me.uchwyt_opis_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'legenda_niedostępny
        '
        Me.legenda_niedostępny.AutoSize = True
        Me.legenda_niedostępny.Location = New System.Drawing.Point(370, 106)
        Me.legenda_niedostępny.Name = "legenda_niedostępny"
        Me.legenda_niedostępny.Size = New System.Drawing.Size(64, 13)
        Me.legenda_niedostępny.TabIndex = 50
        Me.legenda_niedostępny.Text = "niedostępny"
        '
        'legenda_dostępny
        '
        Me.legenda_dostępny.AutoSize = True
        Me.legenda_dostępny.Location = New System.Drawing.Point(370, 80)
        Me.legenda_dostępny.Name = "legenda_dostępny"
        Me.legenda_dostępny.Size = New System.Drawing.Size(50, 13)
        Me.legenda_dostępny.TabIndex = 49
        Me.legenda_dostępny.Text = "dostępny"
        '
        'legenda2
        '
        Me.legenda2.BackColor = System.Drawing.Color.Red
        Me.legenda2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.legenda2.Location = New System.Drawing.Point(354, 109)
        Me.legenda2.Name = "legenda2"
        Me.legenda2.Size = New System.Drawing.Size(10, 10)
        Me.legenda2.TabIndex = 48
        Me.legenda2.TabStop = False
        '
        'legenda1
        '
        Me.legenda1.BackColor = System.Drawing.Color.Lime
        Me.legenda1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.legenda1.Location = New System.Drawing.Point(354, 83)
        Me.legenda1.Name = "legenda1"
        Me.legenda1.Size = New System.Drawing.Size(10, 10)
        Me.legenda1.TabIndex = 47
        Me.legenda1.TabStop = False
        '
        'znacznik_2
        '
        Me.znacznik_2.BackColor = System.Drawing.Color.Lime
        Me.znacznik_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.znacznik_2.Location = New System.Drawing.Point(168, 109)
        Me.znacznik_2.Name = "znacznik_2"
        Me.znacznik_2.Size = New System.Drawing.Size(10, 10)
        Me.znacznik_2.TabIndex = 42
        Me.znacznik_2.TabStop = False
        '
        'znacznik_1
        '
        Me.znacznik_1.BackColor = System.Drawing.Color.Lime
        Me.znacznik_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.znacznik_1.Location = New System.Drawing.Point(12, 109)
        Me.znacznik_1.Name = "znacznik_1"
        Me.znacznik_1.Size = New System.Drawing.Size(10, 10)
        Me.znacznik_1.TabIndex = 41
        Me.znacznik_1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(168, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(150, 107)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 33
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 107)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'uchwyt_pod_rura_szyna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(473, 188)
        Me.ControlBox = False
        Me.Controls.Add(Me.legenda_niedostępny)
        Me.Controls.Add(Me.legenda_dostępny)
        Me.Controls.Add(Me.legenda2)
        Me.Controls.Add(Me.legenda1)
        Me.Controls.Add(Me.znacznik_2)
        Me.Controls.Add(Me.znacznik_1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.uchwyt_dł_txt)
        Me.Controls.Add(Me.uchwyt_dł_ComboBox1)
        Me.Controls.Add(Me.uchwyt_opis_txt)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.MaximizeBox = False
        Me.Name = "uchwyt_pod_rura_szyna"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "uchwyt_pod_rura_szyna"
        Me.TopMost = True
        CType(Me.legenda2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.legenda1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.znacznik_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.znacznik_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents uchwyt_dł_txt As System.Windows.Forms.Label
    Friend WithEvents uchwyt_dł_ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents uchwyt_opis_txt As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents znacznik_2 As System.Windows.Forms.PictureBox
    Friend WithEvents znacznik_1 As System.Windows.Forms.PictureBox
    Friend WithEvents legenda_niedostępny As System.Windows.Forms.Label
    Friend WithEvents legenda_dostępny As System.Windows.Forms.Label
    Friend WithEvents legenda2 As System.Windows.Forms.PictureBox
    Friend WithEvents legenda1 As System.Windows.Forms.PictureBox
End Class
