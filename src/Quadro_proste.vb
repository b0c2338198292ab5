''' <summary>
''' Wycena karnisza QUADRO prostego: bez wyboru średnicy, uchwyt pojedynczy albo podwójny.
''' </summary>
Public Class Quadro_proste

    Protected Overrides Sub otwórz_uchwyt()
        If ComboBox1.SelectedIndex = 0 Then
            uchwyt_quadro_poj.Show()
        Else
            uchwyt_quadro_pod.Show()
        End If
    End Sub

End Class
