<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class modern_40_80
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.modern_40_o = New System.Windows.Forms.RadioButton
        Me.modern_80_o = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.uchwyt_rolety_rzymskiej_o = New System.Windows.Forms.CheckBox
        Me.zaczep_rolety_zwijanej_o = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.uchwyt_opis_txt = New System.Windows.Forms.TextBox
        Me.uchwyt_dł_txt = New System.Windows.Forms.TextBox
        Me.rura_ilość_txt = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ilość_uchwytów_txt = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ilość_łączników_txt = New System.Windows.Forms.TextBox
        Me.końcówka_1_txt = New System.Windows.Forms.TextBox
        Me.końcówka_1_cena_txt = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cena_zestawu_txt = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'modern_40_o
        '
        Me.modern_40_o.Checked = True
        Me.modern_40_o.Location = New System.Drawing.Point(12, 12)
        Me.modern_40_o.Name = "modern_40_o"
        Me.modern_40_o.Size = New System.Drawing.Size(100, 20)
        Me.modern_40_o.TabIndex = 0
        Me.modern_40_o.Text = "MODERN 40"
        '
        'modern_80_o
        '
        Me.modern_80_o.Location = New System.Drawing.Point(120, 12)
        Me.modern_80_o.Name = "modern_80_o"
        Me.modern_80_o.Size = New System.Drawing.Size(100, 20)
        Me.modern_80_o.TabIndex = 1
        Me.modern_80_o.Text = "MODERN 80"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "długość cm"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Items.AddRange(New Object() {"150", "175", "200", "250", "300", "350", "400", "450", "500", "550", "600", "650", "700", "750", "800", "850", "900", "950", "1000"})
        Me.ComboBox4.Location = New System.Drawing.Point(120, 39)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox4.TabIndex = 3
        '
        'uchwyt_rolety_rzymskiej_o
        '
        Me.uchwyt_rolety_rzymskiej_o.Location = New System.Drawing.Point(12, 70)
        Me.uchwyt_rolety_rzymskiej_o.Name = "uchwyt_rolety_rzymskiej_o"
        Me.uchwyt_rolety_rzymskiej_o.Size = New System.Drawing.Size(250, 20)
        Me.uchwyt_rolety_rzymskiej_o.TabIndex = 4
        Me.uchwyt_rolety_rzymskiej_o.Text = "uchwyt rolety rzymskiej"
        '
        'zaczep_rolety_zwijanej_o
        '
        Me.zaczep_rolety_zwijanej_o.Location = New System.Drawing.Point(12, 95)
        Me.zaczep_rolety_zwijanej_o.Name = "zaczep_rolety_zwijanej_o"
        Me.zaczep_rolety_zwijanej_o.Size = New System.Drawing.Size(250, 20)
        Me.zaczep_rolety_zwijanej_o.TabIndex = 5
        Me.zaczep_rolety_zwijanej_o.Text = "zaczep rolety zwijanej"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(240, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 20)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "rodzaj uchwytu"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"pojedynczy", "podwójny modern / rura", "podwójny modern / szyna", "potrójny modern / rura / rura", "potrójny modern / rura / szyna", "potrójny modern / szyna / szyna"})
        Me.ComboBox1.Location = New System.Drawing.Point(240, 39)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(220, 21)
        Me.ComboBox1.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 68)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 25)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "uchwyt"
        '
        'uchwyt_opis_txt
        '
        Me.uchwyt_opis_txt.ReadOnly = True
        Me.uchwyt_opis_txt.Location = New System.Drawing.Point(12, 125)
        Me.uchwyt_opis_txt.Name = "uchwyt_opis_txt"
        Me.uchwyt_opis_txt.Size = New System.Drawing.Size(330, 20)
        Me.uchwyt_opis_txt.TabIndex = 9
        '
        'uchwyt_dł_txt
        '
        Me.uchwyt_dł_txt.ReadOnly = True
        Me.uchwyt_dł_txt.Location = New System.Drawing.Point(350, 125)
        Me.uchwyt_dł_txt.Name = "uchwyt_dł_txt"
        Me.uchwyt_dł_txt.Size = New System.Drawing.Size(110, 20)
        Me.uchwyt_dł_txt.TabIndex = 10
        '
        'rura_ilość_txt
        '
        Me.rura_ilość_txt.ReadOnly = True
        Me.rura_ilość_txt.Location = New System.Drawing.Point(12, 151)
        Me.rura_ilość_txt.Name = "rura_ilość_txt"
        Me.rura_ilość_txt.Size = New System.Drawing.Size(330, 20)
        Me.rura_ilość_txt.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 180)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "ilość uchwytów"
        '
        'ilość_uchwytów_txt
        '
        Me.ilość_uchwytów_txt.ReadOnly = True
        Me.ilość_uchwytów_txt.Location = New System.Drawing.Point(130, 177)
        Me.ilość_uchwytów_txt.Name = "ilość_uchwytów_txt"
        Me.ilość_uchwytów_txt.Size = New System.Drawing.Size(40, 20)
        Me.ilość_uchwytów_txt.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(240, 180)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 20)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "ilość łączników"
        '
        'ilość_łączników_txt
        '
        Me.ilość_łączników_txt.ReadOnly = True
        Me.ilość_łączników_txt.Location = New System.Drawing.Point(350, 177)
        Me.ilość_łączników_txt.Name = "ilość_łączników_txt"
        Me.ilość_łączników_txt.Size = New System.Drawing.Size(40, 20)
        Me.ilość_łączników_txt.TabIndex = 15
        '
        'końcówka_1_txt
        '
        Me.końcówka_1_txt.ReadOnly = True
        Me.końcówka_1_txt.Location = New System.Drawing.Point(12, 203)
        Me.końcówka_1_txt.Name = "końcówka_1_txt"
        Me.końcówka_1_txt.Size = New System.Drawing.Size(330, 20)
        Me.końcówka_1_txt.TabIndex = 16
        '
        'końcówka_1_cena_txt
        '
        Me.końcówka_1_cena_txt.ReadOnly = True
        Me.końcówka_1_cena_txt.Location = New System.Drawing.Point(400, 203)
        Me.końcówka_1_cena_txt.Name = "końcówka_1_cena_txt"
        Me.końcówka_1_cena_txt.Size = New System.Drawing.Size(60, 20)
        Me.końcówka_1_cena_txt.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(270, 236)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "cena zestawu zł"
        '
        'cena_zestawu_txt
        '
        Me.cena_zestawu_txt.ReadOnly = True
        Me.cena_zestawu_txt.Location = New System.Drawing.Point(400, 233)
        Me.cena_zestawu_txt.Name = "cena_zestawu_txt"
        Me.cena_zestawu_txt.Size = New System.Drawing.Size(60, 20)
        Me.cena_zestawu_txt.TabIndex = 19
        Me.cena_zestawu_txt.Text = "0"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(350, 262)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 25)
        Me.Button2.TabIndex = 20
        Me.Button2.Text = "rabat"
        '
        'modern_40_80
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 300)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.cena_zestawu_txt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.końcówka_1_cena_txt)
        Me.Controls.Add(Me.końcówka_1_txt)
        Me.Controls.Add(Me.ilość_łączników_txt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ilość_uchwytów_txt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.rura_ilość_txt)
        Me.Controls.Add(Me.uchwyt_dł_txt)
        Me.Controls.Add(Me.uchwyt_opis_txt)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.zaczep_rolety_zwijanej_o)
        Me.Controls.Add(Me.uchwyt_rolety_rzymskiej_o)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.modern_80_o)
        Me.Controls.Add(Me.modern_40_o)
        Me.Name = "modern_40_80"
        Me.Text = "MODERN 40 / 80"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents modern_40_o As System.Windows.Forms.RadioButton
    Friend WithEvents modern_80_o As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents uchwyt_rolety_rzymskiej_o As System.Windows.Forms.CheckBox
    Friend WithEvents zaczep_rolety_zwijanej_o As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents uchwyt_opis_txt As System.Windows.Forms.TextBox
    Friend WithEvents uchwyt_dł_txt As System.Windows.Forms.TextBox
    Friend WithEvents rura_ilość_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ilość_uchwytów_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ilość_łączników_txt As System.Windows.Forms.TextBox
    Friend WithEvents końcówka_1_txt As System.Windows.Forms.TextBox
    Friend WithEvents końcówka_1_cena_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cena_zestawu_txt As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
