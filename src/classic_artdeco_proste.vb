''' <summary>
''' Wycena karnisza CLASSIC / ART DECO prostego; classic_artdeco_gięte dziedziczy stąd wybór okna
''' uchwytu. Nie ma uchwytu podwójnego rura / rura, więc nie ma rodzaju 3.
''' </summary>
Public Class classic_artdeco_proste

    Protected Overrides Function okno_uchwytu() As Form
        Select Case karnisz.uchwyt_rodzaj
            Case 1
                Return uchwyt_poj_rura
            Case 2
                Return uchwyt_poj_szyna
            Case 4
                Return uchwyt_pod_rura_szyna
            Case 5
                Return uchwyt_pod_szyna_szyna
        End Select
    End Function

End Class
