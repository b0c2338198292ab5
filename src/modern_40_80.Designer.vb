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
        Me.SuspendLayout()
        '
        'modern_40_o
        '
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
        'modern_40_80
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 252)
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
End Class
