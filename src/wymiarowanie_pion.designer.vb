<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wymiarowanie_pion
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
        Me.pion_druk = New System.Windows.Forms.PictureBox
        CType(Me.pion_druk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'pion_druk
        Me.pion_druk.Image = My.Resources.Resources.wymiarowanie_40
        Me.pion_druk.Location = New System.Drawing.Point(12, 12)
        Me.pion_druk.Name = "pion_druk"
        Me.pion_druk.Size = New System.Drawing.Size(208, 61)
        Me.pion_druk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pion_druk.TabIndex = 0
        Me.pion_druk.TabStop = False
        'wymiarowanie_pion
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(235, 85)
        Me.ControlBox = False
        Me.Controls.Add(Me.pion_druk)
        Me.Name = "wymiarowanie_pion"
        Me.Text = "wymiarowanie"
        CType(Me.pion_druk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pion_druk As System.Windows.Forms.PictureBox
End Class
