''' <summary>
''' Wycena karnisza QUADRO prostego: bez wyboru średnicy, uchwyt pojedynczy albo podwójny.
''' </summary>
Public Class Quadro_proste

    Protected Overrides Function okno_uchwytu() As Form
        If ComboBox1.SelectedIndex = 0 Then
            Return uchwyt_quadro_poj
        Else
            Return uchwyt_quadro_pod
        End If
    End Function

End Class
