<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class końcówka_fi_20
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Formularz przesłania metodę dispose, aby wyczyścić listę składników.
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

    'Wymagane przez Projektanta formularzy systemu Windows
    Private components As System.ComponentModel.IContainer

    Friend WithEvents z8 As System.Windows.Forms.PictureBox
    Friend WithEvents z6 As System.Windows.Forms.PictureBox
    Friend WithEvents z5 As System.Windows.Forms.PictureBox
    Friend WithEvents z4 As System.Windows.Forms.PictureBox
    Friend WithEvents z3 As System.Windows.Forms.PictureBox
    Friend WithEvents z2 As System.Windows.Forms.PictureBox
    Friend WithEvents z1 As System.Windows.Forms.PictureBox
End Class
