Imports wycena_łuku

''' <summary>
''' Wycena karnisza TECHNO i CLASSIC / ART DECO: od wyboru w formularzu przez okno uchwytu
''' i okno końcówek do ceny zestawu.
''' </summary>
Public Class KarniszTests

    ''' <summary>
    ''' Items are picked by their exact list text, so each string must match an entry in the form's
    ''' lists. ComboBox1 holds the holder kind, ComboBox2 the colour and ComboBox3 the diameter,
    ''' which is the order in which the form refuses an empty choice.
    ''' </summary>
    Private Shared Sub Wybierz(wycena As formularz_wyceny, uchwyt As String, kolor As String, średnica As String)
        wycena.ComboBox1.SelectedItem = uchwyt
        wycena.ComboBox2.SelectedItem = kolor
        wycena.ComboBox3.SelectedItem = średnica
    End Sub

    <Fact>
    Sub Classic_proste_od_uchwytu_do_ceny()
        ' Starts from the main window, so its Button3 opens classic_artdeco_proste on the default
        ' instance, which the holder and end-cap windows read the choice from.
        NaWątkuUI(Sub()
                      Okna.wyceniacz.Show()
                      Kliknij(Okna.wyceniacz.Button3)
                      Dim wycena = Okna.classic_artdeco_proste
                      Wybierz(wycena, "pojedynczy rura", "antico", "ø 20")
                      Kliknij(wycena.Button1)

                      Dim uchwyt = Okna.uchwyt_poj_rura
                      Assert.True(uchwyt.Visible)
                      ' The holder window's title joins holder kind, colour and diameter with
                      ' exactly the spacing shown.
                      Assert.Equal("pojedynczy rura  antico   ø 20", uchwyt.Text)
                      ' PictureBox1 picks the holder style, and the length must be set before
                      ' Button1 confirms. Confirming writes the description and length into
                      ' karnisz and, for diameter ø 20, opens końcówka_fi_20.
                      Kliknij(uchwyt.PictureBox1)
                      uchwyt.uchwyt_dł_ComboBox1.SelectedItem = "L=120"
                      Kliknij(uchwyt.Button1)
                      Assert.Equal("uchwyt ozdobny nakładany CLASSIC   antico", karnisz.uchwyt_opis)
                      Assert.Equal("L=120", karnisz.uchwyt_dł)

                      Dim końcówki = Okna.końcówka_fi_20
                      Assert.True(końcówki.Visible)
                      Kliknij(końcówki.k11)
                      Kliknij(końcówki.Button2)
                      ' Accepting k11 fills the form with quantity 2 and price 100, and the set
                      ' price equals that single line, 100, both on screen and in
                      ' karnisz.cena_zestawu.
                      Assert.Equal("ceramika ul ecru", wycena.końcówka_1_txt.Text)
                      Assert.Equal("2", wycena.końcówka_1_ilość_txt.Text)
                      Assert.Equal("100", wycena.końcówka_1_cena_txt.Text)
                      Assert.Equal("uchwyt ozdobny nakładany CLASSIC   antico", wycena.uchwyt_opis_txt.Text)
                      Assert.Equal("L=120", wycena.uchwyt_dł_txt.Text)
                      Assert.Equal("100", wycena.cena_zestawu_txt.Text)
                      Assert.Equal(100D, karnisz.cena_zestawu)
                  End Sub)
    End Sub

    <Fact>
    Sub Techno_gięte_dwie_rury_końcówki_z_przycisku()
        ' In the bent variant, techno_gięte_Load sets gięcie to 1, and confirming the holder
        ' leaves no window open besides the main one and the pricing form. End caps come only from
        ' Button2.
        NaWątkuUI(Sub()
                      Okna.wyceniacz.Show()
                      Kliknij(Okna.wyceniacz.Button2)
                      Dim wycena = Okna.techno_gięte
                      Wybierz(wycena, "podwójny rura / szyna", "antico", "ø 20/20")
                      Kliknij(wycena.Button1)

                      ' The window used here is the one okno_uchwytu, inherited from
                      ' techno_proste, returns for uchwyt_rodzaj 4.
                      Dim uchwyt = Okna.uchwyt_pod_rura_szyna_techno
                      Kliknij(uchwyt.PictureBox2)
                      uchwyt.uchwyt_dł_ComboBox1.SelectedItem = "L=80"
                      Kliknij(uchwyt.Button1)
                      Assert.Equal(0, Application.OpenForms.OfType(Of Form).Count(Function(f) f.Visible And f.Name <> "wyceniacz" And f IsNot wycena))

                      ' Button2 opens the ø 20/20 end-cap window, whose labels name the first run
                      ' a pipe and the second a rail.
                      Kliknij(wycena.Button2)
                      Dim końcówki = Okna.końcówka_fi_20_20
                      Assert.True(końcówki.Visible)
                      Assert.Equal("rura ø 20, pierwsza", końcówki.rura1Label.Text)
                      Assert.Equal("szyna ø 20, druga", końcówki.rura2Label.Text)
                      ' k16 picks the first run's cap and k2_15 the second's; the set price adds
                      ' both lines, 30 + 80 = 110.
                      Kliknij(końcówki.k16)
                      Kliknij(końcówki.k2_15)
                      Kliknij(końcówki.Button2)
                      Assert.Equal("średnia gładka", wycena.końcówka_1_txt.Text)
                      Assert.Equal("30", wycena.końcówka_1_cena_txt.Text)
                      Assert.Equal("talia art-deco", wycena.końcówka_2_txt.Text)
                      Assert.Equal("2", wycena.końcówka_2_ilość_txt.Text)
                      Assert.Equal("80", wycena.końcówka_2_cena_txt.Text)
                      Assert.Equal("110", wycena.cena_zestawu_txt.Text)
                      Assert.Equal("uchwyt rura / szyna TECHNO   antico", wycena.uchwyt_opis_txt.Text)

                      ' Button3 opens the discount window, and karnisz.cena_zestawu then holds 110
                      ' as a number.
                      Kliknij(wycena.Button3)
                      Assert.True(Okna.rabat_wyliczenie.Visible)
                      Assert.Equal(110D, karnisz.cena_zestawu)

                      ' druga wycena w tym oknie: jedna rura, końcówki przed uchwytem
                      Wybierz(wycena, "pojedynczy rura", "antico", "ø 16")
                      ' A second pricing in the same window picks end caps before the holder; the
                      ' single ø 16 holder uses końcówka_techno_fi_16.
                      Kliknij(wycena.Button2)
                      Kliknij(Okna.końcówka_techno_fi_16.k1)
                      Kliknij(Okna.końcówka_techno_fi_16.Button2)
                      Kliknij(wycena.Button1)
                      Kliknij(Okna.uchwyt_poj_rura_techno.PictureBox1)
                      Okna.uchwyt_poj_rura_techno.uchwyt_dł_ComboBox1.SelectedItem = "L=40"
                      Kliknij(Okna.uchwyt_poj_rura_techno.Button1)
                      ' Once the holder is confirmed, the second-run fields are blank and the
                      ' total is 70, so the earlier 80 from the rail cap no longer counts.
                      Assert.Equal({"kóla", "", "", "70"}, {wycena.końcówka_1_txt.Text, wycena.końcówka_2_txt.Text, wycena.końcówka_2_cena_txt.Text, wycena.cena_zestawu_txt.Text})
                  End Sub)
    End Sub

    ''' <summary>Odmowy, na których stoją obie wyceny.</summary>
    <Fact>
    Sub Odmowy_formularza_i_okien()
        NaWątkuUI(Sub()
                      Dim wycena = Okna.techno_proste
                      wycena.Show()
                      ' Each click adds one more choice, so the three refusals come in the order
                      ' holder kind, colour, diameter. The form count then shows that no other
                      ' window opened.
                      Dim teksty = Komunikaty(Sub()
                                                  Kliknij(wycena.Button1)
                                                  wycena.ComboBox1.SelectedItem = "pojedynczy rura"
                                                  Kliknij(wycena.Button1)
                                                  wycena.ComboBox2.SelectedItem = "inox"
                                                  Kliknij(wycena.Button1)
                                              End Sub)
                      Assert.Equal({"proszę wybrać rodzaj uchwytu", "proszę wybrać kolor", "proszę wybrać średnicę"}, teksty)
                      Assert.Equal(1, Application.OpenForms.Count)

                      ' kolor, którego uchwyt nie ma
                      karnisz.kolor = "inox"
                      ' With karnisz.kolor set to inox, uchwyt_poj_rura refuses PictureBox1 and
                      ' lists its colours, leaving the description empty.
                      Dim uchwyt = Okna.uchwyt_poj_rura
                      uchwyt.Show()
                      Assert.Equal({"uchwyt dostępny w kolorach" & vbLf & "poler ; antico ; satyna"}, Komunikaty(Sub() Kliknij(uchwyt.PictureBox1)))
                      Assert.Equal("", uchwyt.uchwyt_opis_txt.Text)

                      ' końcówka tylko dla CLASSIC / ART-DECO w techno prostym
                      karnisz.moduł = "techno_proste"
                      ' Under module techno_proste, k11 is accepted but k14 is refused as CLASSIC
                      ' / ART-DECO only, so karnisz.końcówka_1 keeps k11's value.
                      Dim końcówki = Okna.końcówka_fi_20
                      końcówki.Show()
                      Kliknij(końcówki.k11)
                      Assert.StartsWith("dostępne w kolekcji CLASSIC ; ART-DECO", Komunikaty(Sub() Kliknij(końcówki.k14)).Single())
                      Assert.Equal("ceramika ul ecru", karnisz.końcówka_1)

                      ' końcówka tylko na rurę na drugim biegu przy uchwycie rura / szyna
                      karnisz.kolor = "antico"
                      ' uchwyt_rodzaj 4 is the pipe / rail holder, so the second run is a rail.
                      ' k2_14, a pipe-only cap, is refused and karnisz.końcówka_2 stays empty.
                      karnisz.uchwyt_rodzaj = 4
                      Dim dwie = Okna.końcówka_fi_30_20
                      dwie.Show()
                      Assert.Equal({"dostępne na rurę"}, Komunikaty(Sub() Kliknij(dwie.k2_14)))
                      Assert.Equal("", karnisz.końcówka_2)
                  End Sub)
    End Sub

End Class
