Imports wycena_łuku

''' <summary>
''' Wycena karnisza QUADRO: kolor i uchwyt w Quadro_proste, okno uchwytu quadro, końcówki, cena.
''' </summary>
Public Class QuadroTests

    ''' <summary>
    ''' Shows the main window and clicks Button5, which opens Quadro_proste. It then sets the handle
    ''' type and colour and confirms with Button1. The tests expect that click to show the single or
    ''' double handle window, depending on the type. The returned form is this thread's default
    ''' instance, so later reads of Okna.Quadro_proste reach the same window.
    ''' </summary>
    Private Shared Function Otwórz(uchwyt As String, kolor As String) As Quadro_proste
        Okna.wyceniacz.Show()
        Kliknij(Okna.wyceniacz.Button5)
        Dim wycena = Okna.Quadro_proste
        wycena.ComboBox1.SelectedItem = uchwyt
        wycena.ComboBox2.SelectedItem = kolor
        Kliknij(wycena.Button1)
        Return wycena
    End Function

    <Fact>
    Sub Pojedynczy_inox_jedna_końcówka()
        NaWątkuUI(Sub()
                      Dim wycena = Otwórz("pojedynczy", "inox")
                      Dim uchwyt = Okna.uchwyt_quadro_poj
                      Assert.True(uchwyt.Visible)
                      ' PictureBox1 picks the handle model. For inox the pick is accepted, and
                      ' Button1 then writes the description (with three spaces before the colour)
                      ' and the length into the pricing window and opens the one-end window.
                      Kliknij(uchwyt.PictureBox1)
                      uchwyt.uchwyt_dł_ComboBox1.SelectedItem = "L=120"
                      Kliknij(uchwyt.Button1)
                      Assert.Equal("uchwyt QUADRO   inox", wycena.uchwyt_opis_txt.Text)
                      Assert.Equal("L=120", wycena.uchwyt_dł_txt.Text)

                      Dim końcówki = Okna.końcówka_quadro_20
                      Assert.True(końcówki.Visible)
                      ' For a single rod, k1 gives "zaślepka" with quantity "2". Its price of 70
                      ' is also the whole set price here, so the handle adds nothing to the total.
                      Kliknij(końcówki.k1)
                      Kliknij(końcówki.Button2)
                      Assert.Equal("zaślepka", wycena.końcówka_1_txt.Text)
                      Assert.Equal("2", wycena.końcówka_1_ilość_txt.Text)
                      Assert.Equal("70", wycena.końcówka_1_cena_txt.Text)
                      Assert.Equal("70", wycena.cena_zestawu_txt.Text)
                      ' The total is also kept in the shared karnisz.cena_zestawu, which the
                      ' discount window reads, so the text and the field must agree.
                      Assert.Equal(70D, karnisz.cena_zestawu)
                  End Sub)
    End Sub

    <Fact>
    Sub Podwójny_antico_dwie_końcówki()
        NaWątkuUI(Sub()
                      Dim wycena = Otwórz("podwójny", "antico")
                      Dim uchwyt = Okna.uchwyt_quadro_pod
                      Kliknij(uchwyt.PictureBox1)
                      uchwyt.uchwyt_dł_ComboBox1.SelectedItem = "L=80"
                      Kliknij(uchwyt.Button1)

                      Dim końcówki = Okna.końcówka_quadro_20_20
                      Assert.True(końcówki.Visible)
                      ' One pick per end: k4 for the first end (140) and k2_9 for the second
                      ' (380), giving 140 + 380 = 520 for the set.
                      Kliknij(końcówki.k4)
                      Kliknij(końcówki.k2_9)
                      Kliknij(końcówki.Button2)
                      Assert.Equal("kwadrat nakładany", wycena.końcówka_1_txt.Text)
                      Assert.Equal("140", wycena.końcówka_1_cena_txt.Text)
                      Assert.Equal("kwadrat nakładany SWAROVSKI", wycena.końcówka_2_txt.Text)
                      Assert.Equal("380", wycena.końcówka_2_cena_txt.Text)
                      Assert.Equal("520", wycena.cena_zestawu_txt.Text)

                      ' druga wycena w tym oknie: jedna końcówka
                      wycena.ComboBox1.SelectedItem = "pojedynczy"
                      ' Recalculating in the same window with a single handle must clear the
                      ' second end's fields and bring the total back to 70, not 590. The colour
                      ' stays antico from the first pricing.
                      Kliknij(wycena.Button1)
                      Kliknij(Okna.uchwyt_quadro_poj.PictureBox1)
                      Okna.uchwyt_quadro_poj.uchwyt_dł_ComboBox1.SelectedItem = "L=120"
                      Kliknij(Okna.uchwyt_quadro_poj.Button1)
                      Kliknij(Okna.końcówka_quadro_20.k1)
                      Kliknij(Okna.końcówka_quadro_20.Button2)
                      Assert.Equal({"zaślepka", "", "", "70"}, {wycena.końcówka_1_txt.Text, wycena.końcówka_2_txt.Text, wycena.końcówka_2_cena_txt.Text, wycena.cena_zestawu_txt.Text})
                  End Sub)
    End Sub

    <Fact>
    Sub Odmowy_quadro()
        NaWątkuUI(Sub()
                      ' poler is outside the colours the Quadro handle allows, so picking the
                      ' handle image is refused.
                      Dim wycena = Otwórz("pojedynczy", "poler")
                      Dim uchwyt = Okna.uchwyt_quadro_poj
                      ' Komunikaty closes each message box and returns its text. The colour list
                      ' is separated by vbLf.
                      Assert.Equal({"uchwyt dostępny w kolorach" & vbLf & "inox ; antico ; satyna"}, Komunikaty(Sub() Kliknij(uchwyt.PictureBox1)))
                      Assert.Equal({"proszę wybrać typ uchwytu"}, Komunikaty(Sub() Kliknij(uchwyt.Button1)))

                      Dim jedna = Okna.końcówka_quadro_20
                      ' The end windows are shown directly, so their own validation is tested
                      ' without going through the handle window.
                      jedna.Show()
                      Assert.Equal({"Proszę wybrać rodzaj końcówki"}, Komunikaty(Sub() Kliknij(jedna.Button2)))
                      Dim dwie = Okna.końcówka_quadro_20_20
                      dwie.Show()
                      ' In the double window, choosing only the first end is still refused. The
                      ' window stays open and nothing reaches the pricing window.
                      Kliknij(dwie.k1)
                      Assert.Equal({"Proszę wybrać rodzaj końcówki"}, Komunikaty(Sub() Kliknij(dwie.Button2)))
                      Assert.True(dwie.Visible)
                      Assert.Equal("", wycena.końcówka_1_txt.Text)
                  End Sub)
    End Sub

End Class
