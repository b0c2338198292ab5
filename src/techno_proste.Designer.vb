<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class techno_proste
    Inherits formularz_wyceny

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.ComboBox1.Items.AddRange(rodzaje_uchwytu)
        Me.ComboBox3.Items.AddRange(New Object() {"ø 12", "ø 16", "ø 20", "ø 30", "ø 12/12", "ø 16/16", "ø 20/20", "ø 30/20"})
        '
        'techno_proste
        '
        Me.Name = "techno_proste"
        Me.Text = "TECHNO proste"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
