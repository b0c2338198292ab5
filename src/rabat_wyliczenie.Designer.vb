<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rabat_wyliczenie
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
        Me.brutto_zł_z_rabatem = New System.Windows.Forms.Label
        Me.netto_zł_z_rabatem = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.rabat_zł = New System.Windows.Forms.Label
        Me.brutto_zł = New System.Windows.Forms.Label
        Me.netto_zł = New System.Windows.Forms.Label
        Me.wartość_rabatu_txt = New System.Windows.Forms.Label
        Me.watrość_brutto_txt = New System.Windows.Forms.Label
        Me.wartość_natto_txt = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.rabat_w_procentach = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'brutto_zł_z_rabatem
        '
        Me.brutto_zł_z_rabatem.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.brutto_zł_z_rabatem.Location = New System.Drawing.Point(157, 109)
        Me.brutto_zł_z_rabatem.Name = "brutto_zł_z_rabatem"
        Me.brutto_zł_z_rabatem.Size = New System.Drawing.Size(50, 20)
        Me.brutto_zł_z_rabatem.TabIndex = 295
        Me.brutto_zł_z_rabatem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'netto_zł_z_rabatem
        '
        Me.netto_zł_z_rabatem.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.netto_zł_z_rabatem.Location = New System.Drawing.Point(157, 89)
        Me.netto_zł_z_rabatem.Name = "netto_zł_z_rabatem"
        Me.netto_zł_z_rabatem.Size = New System.Drawing.Size(50, 20)
        Me.netto_zł_z_rabatem.TabIndex = 294
        Me.netto_zł_z_rabatem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(20, 110)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(127, 13)
        Me.Label86.TabIndex = 293
        Me.Label86.Text = "wartość brutto po rabacie"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(20, 90)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(124, 13)
        Me.Label87.TabIndex = 292
        Me.Label87.Text = "wartość netto po rabacie"
        '
        'rabat_zł
        '
        Me.rabat_zł.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rabat_zł.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.rabat_zł.Location = New System.Drawing.Point(157, 69)
        Me.rabat_zł.Name = "rabat_zł"
        Me.rabat_zł.Size = New System.Drawing.Size(50, 20)
        Me.rabat_zł.TabIndex = 291
        Me.rabat_zł.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'brutto_zł
        '
        Me.brutto_zł.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.brutto_zł.Location = New System.Drawing.Point(157, 8)
        Me.brutto_zł.Name = "brutto_zł"
        Me.brutto_zł.Size = New System.Drawing.Size(50, 20)
        Me.brutto_zł.TabIndex = 290
        Me.brutto_zł.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'netto_zł
        '
        Me.netto_zł.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.netto_zł.Location = New System.Drawing.Point(157, 28)
        Me.netto_zł.Name = "netto_zł"
        Me.netto_zł.Size = New System.Drawing.Size(50, 20)
        Me.netto_zł.TabIndex = 289
        Me.netto_zł.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'wartość_rabatu_txt
        '
        Me.wartość_rabatu_txt.AutoSize = True
        Me.wartość_rabatu_txt.Location = New System.Drawing.Point(20, 70)
        Me.wartość_rabatu_txt.Name = "wartość_rabatu_txt"
        Me.wartość_rabatu_txt.Size = New System.Drawing.Size(77, 13)
        Me.wartość_rabatu_txt.TabIndex = 288
        Me.wartość_rabatu_txt.Text = "wartość rabatu"
        '
        'watrość_brutto_txt
        '
        Me.watrość_brutto_txt.AutoSize = True
        Me.watrość_brutto_txt.Location = New System.Drawing.Point(20, 9)
        Me.watrość_brutto_txt.Name = "watrość_brutto_txt"
        Me.watrość_brutto_txt.Size = New System.Drawing.Size(74, 13)
        Me.watrość_brutto_txt.TabIndex = 287
        Me.watrość_brutto_txt.Text = "wartość brutto"
        '
        'wartość_natto_txt
        '
        Me.wartość_natto_txt.AutoSize = True
        Me.wartość_natto_txt.Location = New System.Drawing.Point(20, 29)
        Me.wartość_natto_txt.Name = "wartość_natto_txt"
        Me.wartość_natto_txt.Size = New System.Drawing.Size(71, 13)
        Me.wartość_natto_txt.TabIndex = 286
        Me.wartość_natto_txt.Text = "wartość netto"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(20, 50)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(53, 13)
        Me.Label83.TabIndex = 285
        Me.Label83.Text = "rabat w %"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(10, 132)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar1.Size = New System.Drawing.Size(234, 45)
        Me.TrackBar1.TabIndex = 297
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'rabat_w_procentach
        '
        Me.rabat_w_procentach.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rabat_w_procentach.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rabat_w_procentach.Location = New System.Drawing.Point(157, 49)
        Me.rabat_w_procentach.Name = "rabat_w_procentach"
        Me.rabat_w_procentach.Size = New System.Drawing.Size(50, 20)
        Me.rabat_w_procentach.TabIndex = 298
        Me.rabat_w_procentach.Text = "0"
        Me.rabat_w_procentach.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(213, 109)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 13)
        Me.Label1.TabIndex = 304
        Me.Label1.Text = "zł."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(213, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 13)
        Me.Label2.TabIndex = 303
        Me.Label2.Text = "zł."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(213, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 302
        Me.Label3.Text = "zł."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(213, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 301
        Me.Label4.Text = "zł."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(213, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 13)
        Me.Label5.TabIndex = 300
        Me.Label5.Text = "zł."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(213, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 13)
        Me.Label6.TabIndex = 299
        Me.Label6.Text = "%"
        '
        'rabat_wyliczenie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(251, 174)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.rabat_w_procentach)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.brutto_zł_z_rabatem)
        Me.Controls.Add(Me.netto_zł_z_rabatem)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.rabat_zł)
        Me.Controls.Add(Me.brutto_zł)
        Me.Controls.Add(Me.netto_zł)
        Me.Controls.Add(Me.wartość_rabatu_txt)
        Me.Controls.Add(Me.watrość_brutto_txt)
        Me.Controls.Add(Me.wartość_natto_txt)
        Me.Controls.Add(Me.Label83)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rabat_wyliczenie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "rabat"
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents brutto_zł_z_rabatem As System.Windows.Forms.Label
    Friend WithEvents netto_zł_z_rabatem As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents rabat_zł As System.Windows.Forms.Label
    Friend WithEvents brutto_zł As System.Windows.Forms.Label
    Friend WithEvents netto_zł As System.Windows.Forms.Label
    Friend WithEvents wartość_rabatu_txt As System.Windows.Forms.Label
    Friend WithEvents watrość_brutto_txt As System.Windows.Forms.Label
    Friend WithEvents wartość_natto_txt As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents rabat_w_procentach As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
