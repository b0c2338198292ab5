<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class końcówka_modern_80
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(końcówka_modern_80))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.k3 = New System.Windows.Forms.PictureBox()
        Me.k1 = New System.Windows.Forms.PictureBox()
        Me.k2 = New System.Windows.Forms.PictureBox()
        Me.k4 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.rodzaj_końcówki_1_txt = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.k3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.k3)
        Me.GroupBox1.Controls.Add(Me.k1)
        Me.GroupBox1.Controls.Add(Me.k2)
        Me.GroupBox1.Controls.Add(Me.k4)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 59)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(481, 248)
        Me.GroupBox1.TabIndex = 78
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "rura quadro"
        '
        'k3
        '
        Me.k3.Image = CType(resources.GetObject("k3.Image"), System.Drawing.Image)
        Me.k3.Location = New System.Drawing.Point(70, 132)
        Me.k3.Name = "k3"
        Me.k3.Size = New System.Drawing.Size(150, 107)
        Me.k3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k3.TabIndex = 73
        Me.k3.TabStop = False
        '
        'k1
        '
        Me.k1.Image = CType(resources.GetObject("k1.Image"), System.Drawing.Image)
        Me.k1.Location = New System.Drawing.Point(70, 19)
        Me.k1.Name = "k1"
        Me.k1.Size = New System.Drawing.Size(150, 107)
        Me.k1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k1.TabIndex = 74
        Me.k1.TabStop = False
        '
        'k2
        '
        Me.k2.Image = CType(resources.GetObject("k2.Image"), System.Drawing.Image)
        Me.k2.Location = New System.Drawing.Point(226, 19)
        Me.k2.Name = "k2"
        Me.k2.Size = New System.Drawing.Size(150, 107)
        Me.k2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k2.TabIndex = 63
        Me.k2.TabStop = False
        '
        'k4
        '
        Me.k4.Image = CType(resources.GetObject("k4.Image"), System.Drawing.Image)
        Me.k4.Location = New System.Drawing.Point(226, 132)
        Me.k4.Name = "k4"
        Me.k4.Size = New System.Drawing.Size(150, 107)
        Me.k4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.k4.TabIndex = 64
        Me.k4.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'rodzaj_końcówki_1_txt
        '
        Me.rodzaj_końcówki_1_txt.Font = New System.Drawing.Font("Arial Unicode MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rodzaj_końcówki_1_txt.ForeColor = System.Drawing.Color.Maroon
        Me.rodzaj_końcówki_1_txt.Location = New System.Drawing.Point(3, 16)
        Me.rodzaj_końcówki_1_txt.Name = "rodzaj_końcówki_1_txt"
        Me.rodzaj_końcówki_1_txt.Size = New System.Drawing.Size(382, 22)
        Me.rodzaj_końcówki_1_txt.TabIndex = 73
        Me.rodzaj_końcówki_1_txt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rodzaj_końcówki_1_txt)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(481, 41)
        Me.GroupBox3.TabIndex = 79
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "wybrane końcówki  ( komplet 2 szt.)"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(391, 14)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 21)
        Me.Button2.TabIndex = 73
        Me.Button2.Text = "zatwierdź"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'końcówka_modern_80
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(509, 324)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.MaximizeBox = False
        Me.Name = "końcówka_modern_80"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "końcówka_modern_80_poj"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.k3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents k3 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents k1 As System.Windows.Forms.PictureBox
    Friend WithEvents k2 As System.Windows.Forms.PictureBox
    Friend WithEvents k4 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents rodzaj_końcówki_1_txt As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
