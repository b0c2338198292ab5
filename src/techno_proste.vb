''' <summary>
''' Wycena karnisza TECHNO prostego; techno_gięte dziedziczy stąd wybór okna uchwytu.
''' </summary>
Public Class techno_proste

    Protected Overrides Sub otwórz_uchwyt()
        Select Case karnisz.uchwyt_rodzaj
            Case 1
                uchwyt_poj_rura_techno.Show()
            Case 2
                uchwyt_poj_szyna.Show()
            Case 3
                uchwyt_pod_rura_techno.Show()
            Case 4
                uchwyt_pod_rura_szyna_techno.Show()
            Case 5
                uchwyt_pod_szyna_szyna.Show()
        End Select
    End Sub

End Class
