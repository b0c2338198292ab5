<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class techno_gięte
    Inherits techno_proste

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Button2.Visible = True
        '
        'techno_gięte
        '
        Me.Name = "techno_gięte"
        Me.Text = "TECHNO gięte"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
