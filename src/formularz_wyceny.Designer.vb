<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formularz_wyceny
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.uchwyt_opis_txt = New System.Windows.Forms.TextBox
        Me.uchwyt_dł_txt = New System.Windows.Forms.TextBox
        Me.końcówka_1_txt = New System.Windows.Forms.TextBox
        Me.końcówka_1_ilość_txt = New System.Windows.Forms.TextBox
        Me.końcówka_1_cena_txt = New System.Windows.Forms.TextBox
        Me.końcówka_2_txt = New System.Windows.Forms.TextBox
        Me.końcówka_2_ilość_txt = New System.Windows.Forms.TextBox
        Me.końcówka_2_cena_txt = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cena_zestawu_txt = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "rodzaj uchwytu"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(130, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "kolor"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"poler", "antico", "satyna", "inox"})
        Me.ComboBox2.Location = New System.Drawing.Point(130, 39)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox2.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "średnica"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Location = New System.Drawing.Point(130, 66)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox3.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 25)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "uchwyt"
        '
        'Button2
        '
        Me.Button2.Visible = False
        Me.Button2.Location = New System.Drawing.Point(350, 42)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 25)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "końcówki"
        '
        'uchwyt_opis_txt
        '
        Me.uchwyt_opis_txt.ReadOnly = True
        Me.uchwyt_opis_txt.Location = New System.Drawing.Point(12, 100)
        Me.uchwyt_opis_txt.Name = "uchwyt_opis_txt"
        Me.uchwyt_opis_txt.Size = New System.Drawing.Size(330, 20)
        Me.uchwyt_opis_txt.TabIndex = 8
        '
        'uchwyt_dł_txt
        '
        Me.uchwyt_dł_txt.ReadOnly = True
        Me.uchwyt_dł_txt.Location = New System.Drawing.Point(350, 100)
        Me.uchwyt_dł_txt.Name = "uchwyt_dł_txt"
        Me.uchwyt_dł_txt.Size = New System.Drawing.Size(110, 20)
        Me.uchwyt_dł_txt.TabIndex = 9
        '
        'końcówka_1_txt
        '
        Me.końcówka_1_txt.ReadOnly = True
        Me.końcówka_1_txt.Location = New System.Drawing.Point(12, 130)
        Me.końcówka_1_txt.Name = "końcówka_1_txt"
        Me.końcówka_1_txt.Size = New System.Drawing.Size(330, 20)
        Me.końcówka_1_txt.TabIndex = 10
        '
        'końcówka_1_ilość_txt
        '
        Me.końcówka_1_ilość_txt.ReadOnly = True
        Me.końcówka_1_ilość_txt.Location = New System.Drawing.Point(350, 130)
        Me.końcówka_1_ilość_txt.Name = "końcówka_1_ilość_txt"
        Me.końcówka_1_ilość_txt.Size = New System.Drawing.Size(40, 20)
        Me.końcówka_1_ilość_txt.TabIndex = 11
        '
        'końcówka_1_cena_txt
        '
        Me.końcówka_1_cena_txt.ReadOnly = True
        Me.końcówka_1_cena_txt.Location = New System.Drawing.Point(400, 130)
        Me.końcówka_1_cena_txt.Name = "końcówka_1_cena_txt"
        Me.końcówka_1_cena_txt.Size = New System.Drawing.Size(60, 20)
        Me.końcówka_1_cena_txt.TabIndex = 12
        '
        'końcówka_2_txt
        '
        Me.końcówka_2_txt.ReadOnly = True
        Me.końcówka_2_txt.Location = New System.Drawing.Point(12, 156)
        Me.końcówka_2_txt.Name = "końcówka_2_txt"
        Me.końcówka_2_txt.Size = New System.Drawing.Size(330, 20)
        Me.końcówka_2_txt.TabIndex = 13
        '
        'końcówka_2_ilość_txt
        '
        Me.końcówka_2_ilość_txt.ReadOnly = True
        Me.końcówka_2_ilość_txt.Location = New System.Drawing.Point(350, 156)
        Me.końcówka_2_ilość_txt.Name = "końcówka_2_ilość_txt"
        Me.końcówka_2_ilość_txt.Size = New System.Drawing.Size(40, 20)
        Me.końcówka_2_ilość_txt.TabIndex = 14
        '
        'końcówka_2_cena_txt
        '
        Me.końcówka_2_cena_txt.ReadOnly = True
        Me.końcówka_2_cena_txt.Location = New System.Drawing.Point(400, 156)
        Me.końcówka_2_cena_txt.Name = "końcówka_2_cena_txt"
        Me.końcówka_2_cena_txt.Size = New System.Drawing.Size(60, 20)
        Me.końcówka_2_cena_txt.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(270, 189)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "cena zestawu zł"
        '
        'cena_zestawu_txt
        '
        Me.cena_zestawu_txt.ReadOnly = True
        Me.cena_zestawu_txt.Location = New System.Drawing.Point(400, 186)
        Me.cena_zestawu_txt.Name = "cena_zestawu_txt"
        Me.cena_zestawu_txt.Size = New System.Drawing.Size(60, 20)
        Me.cena_zestawu_txt.TabIndex = 17
        Me.cena_zestawu_txt.Text = "0"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(350, 215)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 25)
        Me.Button3.TabIndex = 18
        Me.Button3.Text = "rabat"
        '
        'formularz_wyceny
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 252)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.cena_zestawu_txt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.końcówka_2_cena_txt)
        Me.Controls.Add(Me.końcówka_2_ilość_txt)
        Me.Controls.Add(Me.końcówka_2_txt)
        Me.Controls.Add(Me.końcówka_1_cena_txt)
        Me.Controls.Add(Me.końcówka_1_ilość_txt)
        Me.Controls.Add(Me.końcówka_1_txt)
        Me.Controls.Add(Me.uchwyt_dł_txt)
        Me.Controls.Add(Me.uchwyt_opis_txt)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "formularz_wyceny"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents uchwyt_opis_txt As System.Windows.Forms.TextBox
    Friend WithEvents uchwyt_dł_txt As System.Windows.Forms.TextBox
    Friend WithEvents końcówka_1_txt As System.Windows.Forms.TextBox
    Friend WithEvents końcówka_1_ilość_txt As System.Windows.Forms.TextBox
    Friend WithEvents końcówka_1_cena_txt As System.Windows.Forms.TextBox
    Friend WithEvents końcówka_2_txt As System.Windows.Forms.TextBox
    Friend WithEvents końcówka_2_ilość_txt As System.Windows.Forms.TextBox
    Friend WithEvents końcówka_2_cena_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cena_zestawu_txt As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
