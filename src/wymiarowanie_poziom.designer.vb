<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wymiarowanie_poziom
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
        Me.poziom_druk = New System.Windows.Forms.PictureBox
        CType(Me.poziom_druk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'poziom_druk
        Me.poziom_druk.Image = My.Resources.Resources.poziomy_40
        Me.poziom_druk.Location = New System.Drawing.Point(25, 12)
        Me.poziom_druk.Name = "poziom_druk"
        Me.poziom_druk.Size = New System.Drawing.Size(185, 63)
        Me.poziom_druk.TabIndex = 0
        Me.poziom_druk.TabStop = False
        'wymiarowanie_poziom
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(235, 87)
        Me.ControlBox = False
        Me.Controls.Add(Me.poziom_druk)
        Me.Name = "wymiarowanie_poziom"
        Me.Text = "wymiarowanie_poziom"
        CType(Me.poziom_druk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents poziom_druk As System.Windows.Forms.PictureBox
End Class
