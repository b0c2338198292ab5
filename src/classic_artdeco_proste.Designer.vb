<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class classic_artdeco_proste
    Inherits formularz_wyceny

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.ComboBox1.Items.AddRange(New Object() {"pojedynczy rura", "pojedynczy szyna", "podwójny rura / szyna", "podwójny szyna / szyna"})
        Me.ComboBox3.Items.AddRange(New Object() {"ø 20", "ø 30", "ø 20/20", "ø 30/20"})
        '
        'classic_artdeco_proste
        '
        Me.Name = "classic_artdeco_proste"
        Me.Text = "CLASSIC / ART DECO proste"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
