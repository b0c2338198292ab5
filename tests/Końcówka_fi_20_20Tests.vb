Imports wycena_łuku

Public Class Końcówka_fi_20_20Tests

    ''' <summary>
    ''' Gięty techno ø 20/20 z uchwytem rura / szyna: k14 przechodzi na pierwszej rurze, k2_31 na
    ''' drugiej, k2_17 (tylko na rurę) jest odrzucona i zostaje k2_31; zatwierdzenie wpisuje obie
    ''' końcówki do formularza wyceny.
    ''' </summary>
    <Fact>
    Sub Końcówki_obu_rur_trafiają_do_wyceny()
        NaWątkuUI(Sub()
                      Dim wycena = Okna.techno_gięte
                      wycena.Show()
                      wycena.ComboBox1.SelectedItem = "podwójny rura / szyna"
                      wycena.ComboBox2.SelectedItem = "inox"
                      wycena.ComboBox3.SelectedItem = "ø 20/20"
                      Kliknij(wycena.Button2)
                      Dim okno = Okna.końcówka_fi_20_20
                      Kliknij(okno.k14)
                      Kliknij(okno.k2_31)
                      Assert.Equal({"dostępne na rurę"}, Komunikaty(Sub() Kliknij(okno.k2_17)))
                      Assert.Equal(BorderStyle.Fixed3D, okno.k2_31.BorderStyle)
                      Assert.Equal(BorderStyle.None, okno.k2_17.BorderStyle)
                      Kliknij(okno.Button2)
                      Assert.Equal("średnia ozdobna", wycena.końcówka_1_txt.Text)
                      Assert.Equal("30", wycena.końcówka_1_cena_txt.Text)
                      Assert.Equal("kula SWAROVSKI", wycena.końcówka_2_txt.Text)
                      Assert.Equal("380", wycena.końcówka_2_cena_txt.Text)
                  End Sub)
    End Sub

    ''' <summary>
    ''' Kolejność odmów: k1 kolor przed uchwytem, k13 i k14 kolekcja przed uchwytem, k2_17 uchwyt
    ''' przed kolekcją i kolorem, k2_27 kolor; k2_32 bez warunków. W classic poler znaczniki zgadzają
    ''' się z odmowami.
    ''' </summary>
    <Fact>
    Sub Odmowy_w_kolejności_handlerów()
        NaWątkuUI(Sub()
                      karnisz.moduł = "techno_proste"
                      karnisz.kolor = "poler"
                      karnisz.uchwyt_rodzaj = 5
                      Dim okno = Okna.końcówka_fi_20_20
                      okno.Show()
                      Dim teksty = Komunikaty(Sub()
                                                  Kliknij(okno.k1)
                                                  Kliknij(okno.k13)
                                                  Kliknij(okno.k14)
                                                  Kliknij(okno.k2_17)
                                                  Kliknij(okno.k2_27)
                                                  Kliknij(okno.k2_32)
                                              End Sub)
                      Dim kolekcja = "dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf
                      Assert.Equal({"dostępne kolor inox ; antico ; satyna", kolekcja & "kolor poler antico ; satyna", kolekcja & "kolor antico ; satyna", "dostępne na rurę", "dostępne kolor inox ; antico ; satyna"}, teksty)
                      Assert.Equal("", karnisz.końcówka_1)
                      Assert.Equal("półkula SWAROVSKI", karnisz.końcówka_2)

                      ' classic w kolorze poler: czerwone są tylko style, których kliknięcie odmawia
                      okno.Close()
                      karnisz.moduł = "classic_artdeco_proste"
                      karnisz.uchwyt_rodzaj = 1
                      okno = Okna.końcówka_fi_20_20
                      okno.Show()
                      Assert.Equal({Drawing.Color.Red, Drawing.Color.Lime, Drawing.Color.Lime}, {okno.z12.BackColor, okno.z13.BackColor, okno.z2_13.BackColor})
                      Assert.Empty(Komunikaty(Sub() Kliknij(okno.k13)))
                  End Sub)
    End Sub

End Class
