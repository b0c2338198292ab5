<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wyceniacz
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 25)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "TECHNO proste"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 42)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 25)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "TECHNO gięte"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 72)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(200, 25)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "CLASSIC / ART DECO proste"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 102)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(200, 25)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "CLASSIC / ART DECO gięte"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(12, 132)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(200, 25)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "QUADRO proste"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(12, 162)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(200, 25)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "MODERN 40 / 80"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(12, 192)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(200, 25)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "wymiarowanie pion"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(12, 222)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(200, 25)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "wymiarowanie poziom"
        '
        'Button9
        '
        Me.Button9.Tag = 1
        Me.Button9.Location = New System.Drawing.Point(230, 12)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(150, 25)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "instrukcja 1"
        '
        'Button10
        '
        Me.Button10.Tag = 2
        Me.Button10.Location = New System.Drawing.Point(230, 42)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(150, 25)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "instrukcja 2"
        '
        'Button11
        '
        Me.Button11.Tag = 3
        Me.Button11.Location = New System.Drawing.Point(230, 72)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(150, 25)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "instrukcja 3"
        '
        'Button12
        '
        Me.Button12.Tag = 4
        Me.Button12.Location = New System.Drawing.Point(230, 102)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(150, 25)
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "instrukcja 4"
        '
        'Button13
        '
        Me.Button13.Tag = 5
        Me.Button13.Location = New System.Drawing.Point(230, 132)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(150, 25)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "instrukcja 5"
        '
        'wyceniacz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 258)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "wyceniacz"
        Me.Text = "wycena karnisza"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
End Class
