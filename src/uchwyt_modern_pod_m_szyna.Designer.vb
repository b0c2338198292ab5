<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uchwyt_modern_pod_m_szyna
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uchwyt_modern_pod_m_szyna))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.uchwyt_dł_txt = New System.Windows.Forms.Label()
        Me.uchwyt_dł_ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.uchwyt_opis_txt = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(144, 204)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(126, 21)
        Me.Button1.TabIndex = 49
        Me.Button1.Text = "zatwierdź"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'uchwyt_dł_txt
        '
        Me.uchwyt_dł_txt.Location = New System.Drawing.Point(65, 248)
        Me.uchwyt_dł_txt.Name = "uchwyt_dł_txt"
        Me.uchwyt_dł_txt.Size = New System.Drawing.Size(150, 16)
        Me.uchwyt_dł_txt.TabIndex = 48
        Me.uchwyt_dł_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uchwyt_dł_ComboBox1
        '
        Me.uchwyt_dł_ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uchwyt_dł_ComboBox1.FormattingEnabled = True
        Me.uchwyt_dł_ComboBox1.Location = New System.Drawing.Point(12, 204)
        Me.uchwyt_dł_ComboBox1.Name = "uchwyt_dł_ComboBox1"
        Me.uchwyt_dł_ComboBox1.Size = New System.Drawing.Size(126, 21)
        Me.uchwyt_dł_ComboBox1.TabIndex = 47
        '
        'uchwyt_opis_txt
        '
        Me.uchwyt_opis_txt.Location = New System.Drawing.Point(12, 228)
        Me.uchwyt_opis_txt.Name = "uchwyt_opis_txt"
        Me.uchwyt_opis_txt.Size = New System.Drawing.Size(258, 20)
        Me.uchwyt_opis_txt.TabIndex = 46
        Me.uchwyt_opis_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(144, 108)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(125, 90)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 53
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(12, 108)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(125, 90)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 52
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(126, 90)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 51
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(144, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(126, 90)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 50
        Me.PictureBox2.TabStop = False
        '
        'uchwyt_modern_pod_m_szyna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(282, 272)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.uchwyt_dł_txt)
        Me.Controls.Add(Me.uchwyt_dł_ComboBox1)
        Me.Controls.Add(Me.uchwyt_opis_txt)
        Me.MaximizeBox = False
        Me.Name = "uchwyt_modern_pod_m_szyna"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "uchwyt podwójny MODERN / szyna"
        Me.TopMost = True
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents uchwyt_dł_txt As System.Windows.Forms.Label
    Friend WithEvents uchwyt_dł_ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents uchwyt_opis_txt As System.Windows.Forms.Label
End Class
