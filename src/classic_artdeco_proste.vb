''' <summary>
''' Wycena karnisza CLASSIC / ART DECO prostego; classic_artdeco_gięte dziedziczy stąd wybór okna
''' uchwytu. Nie ma uchwytu podwójnego rura / rura, więc nie ma rodzaju 3.
''' </summary>
Public Class classic_artdeco_proste

    Protected Overrides Sub otwórz_uchwyt()
        Select Case karnisz.uchwyt_rodzaj
            Case 1
                uchwyt_poj_rura.Show()
            Case 2
                uchwyt_poj_szyna.Show()
            Case 4
                uchwyt_pod_rura_szyna.Show()
            Case 5
                uchwyt_pod_szyna_szyna.Show()
        End Select
    End Sub

End Class
