<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class classic_artdeco_gięte
    Inherits classic_artdeco_proste

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Button2.Visible = True
        '
        'classic_artdeco_gięte
        '
        Me.Name = "classic_artdeco_gięte"
        Me.Text = "CLASSIC / ART DECO gięte"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
