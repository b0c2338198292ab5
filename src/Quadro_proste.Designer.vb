<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Quadro_proste
    Inherits formularz_wyceny

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.ComboBox1.Items.AddRange(New Object() {"pojedynczy", "podwójny"})
        Me.Label3.Visible = False
        Me.ComboBox3.Visible = False
        '
        'Quadro_proste
        '
        Me.Name = "Quadro_proste"
        Me.Text = "QUADRO proste"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
