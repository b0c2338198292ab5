<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class końcówka_fi_20_20
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents k6 As System.Windows.Forms.PictureBox
    Friend WithEvents k5 As System.Windows.Forms.PictureBox
    Friend WithEvents k4 As System.Windows.Forms.PictureBox
    Friend WithEvents k3 As System.Windows.Forms.PictureBox
    Friend WithEvents k2 As System.Windows.Forms.PictureBox
    Friend WithEvents k1 As System.Windows.Forms.PictureBox
    Friend WithEvents k9 As System.Windows.Forms.PictureBox
    Friend WithEvents k11 As System.Windows.Forms.PictureBox
    Friend WithEvents k10 As System.Windows.Forms.PictureBox
    Friend WithEvents k12 As System.Windows.Forms.PictureBox
    Friend WithEvents k8 As System.Windows.Forms.PictureBox
    Friend WithEvents k7 As System.Windows.Forms.PictureBox
    Friend WithEvents k13 As System.Windows.Forms.PictureBox
    Friend WithEvents k14 As System.Windows.Forms.PictureBox
    Friend WithEvents k15 As System.Windows.Forms.PictureBox
    Friend WithEvents k16 As System.Windows.Forms.PictureBox
    Friend WithEvents k17 As System.Windows.Forms.PictureBox
    Friend WithEvents k24 As System.Windows.Forms.PictureBox
    Friend WithEvents k26 As System.Windows.Forms.PictureBox
    Friend WithEvents k25 As System.Windows.Forms.PictureBox
    Friend WithEvents k21 As System.Windows.Forms.PictureBox
    Friend WithEvents k23 As System.Windows.Forms.PictureBox
    Friend WithEvents k22 As System.Windows.Forms.PictureBox
    Friend WithEvents k18 As System.Windows.Forms.PictureBox
    Friend WithEvents k20 As System.Windows.Forms.PictureBox
    Friend WithEvents k19 As System.Windows.Forms.PictureBox
    Friend WithEvents k30 As System.Windows.Forms.PictureBox
    Friend WithEvents k29 As System.Windows.Forms.PictureBox
    Friend WithEvents k27 As System.Windows.Forms.PictureBox
    Friend WithEvents k32 As System.Windows.Forms.PictureBox
    Friend WithEvents k31 As System.Windows.Forms.PictureBox
    Friend WithEvents k28 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_31 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_32 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_28 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_30 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_29 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_27 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_24 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_26 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_25 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_21 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_23 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_22 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_18 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_20 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_19 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_16 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_17 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_13 As System.Windows.Forms.PictureBox
    Friend WithEvents k2_14 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_1 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_3 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_5 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_4 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_6 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_8 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_7 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_9 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_11 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_10 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_12 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_14 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_13 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_15 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_17 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_16 As System.Windows.Forms.PictureBox
    Friend WithEvents z2_18 As System.Windows.Forms.PictureBox
    Friend WithEvents rura2Label As System.Windows.Forms.Label
    Friend WithEvents rura1Label As System.Windows.Forms.Label
End Class
