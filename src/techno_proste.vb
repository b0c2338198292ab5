''' <summary>
''' Wycena karnisza TECHNO prostego; techno_gięte dziedziczy stąd wybór okna uchwytu.
''' </summary>
Public Class techno_proste

    Protected Overrides Function okno_uchwytu() As Form
        Select Case karnisz.uchwyt_rodzaj
            Case 1
                Return uchwyt_poj_rura_techno
            Case 2
                Return uchwyt_poj_szyna
            Case 3
                Return uchwyt_pod_rura_techno
            Case 4
                Return uchwyt_pod_rura_szyna_techno
            Case 5
                Return uchwyt_pod_szyna_szyna
        End Select
    End Function

End Class
