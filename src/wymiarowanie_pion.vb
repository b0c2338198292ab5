''' <summary>
''' Declares a form class with a single Click handler wired to pion_druk.
''' </summary>
Public Class wymiarowanie_pion

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pion_druk.Click

    End Sub
End Class
