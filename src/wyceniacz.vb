''' <summary>
''' Okno główne: otwiera formularze wyceny na ich domyślnych wystąpieniach (okna uchwytów i
''' końcówek czytają z nich wybór), rysunki wymiarów i instrukcje montażu.
''' </summary>
Public Class wyceniacz

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        techno_proste.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        techno_gięte.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        classic_artdeco_proste.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        classic_artdeco_gięte.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Quadro_proste.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        modern_40_80.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        wymiarowanie_pion.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        wymiarowanie_poziom.Show()
    End Sub

    ''' <summary>
    ''' Strona instrukcji (Tag przycisku, 1 do 5) trafia do karnisz.instrukcja przed otwarciem okna.
    ''' Otwarte okno jest zamykane, bo stronę wybiera jego Load.
    ''' </summary>
    Private Sub instrukcja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click
        instrukcje.Close()
        karnisz.instrukcja = sender.Tag
        instrukcje.Show()
    End Sub

End Class
