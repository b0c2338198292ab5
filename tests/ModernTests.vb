Imports wycena_łuku

''' <summary>
''' Drives MODERN pricing through modern_40_80, the modern holder windows, łączniki and the MODERN
''' end-cap windows, checking what each step leaves in karnisz and on the form.
''' </summary>
Public Class ModernTests

    ''' <summary>
    ''' MODERN 40, 350 cm, uchwyt pojedynczy ścienny L=80: jeden podział 2 x 175cm; po zamknięciu
    ''' okna końcówki formularz pokazuje wybór z ceną pary jako ceną zestawu, a rabat liczy od niej;
    ''' potem 450 cm: 2 x 225cm z jednym łącznikiem, także przy uchwycie potrójnym szyna / szyna.
    ''' </summary>
    <Fact>
    Sub Modern_40_350_uchwyt_ścienny_do_ceny_i_rabatu()
        NaWątkuUI(Sub()
                      ' karnisz is shared by every form, so the division fields are cleared first;
                      ' otherwise values left by an earlier test could satisfy the checks below.
                      karnisz.rura_ilość_text = "" : karnisz.ilość_uchwytów = "" : karnisz.ilość_łączników = ""
                      Okna.wyceniacz.Show()
                      Kliknij(Okna.wyceniacz.Button6)
                      Dim okno = Okna.modern_40_80
                      Kliknij(okno.modern_40_o)
                      okno.ComboBox4.SelectedItem = "350"
                      okno.ComboBox1.SelectedItem = "pojedynczy"
                      ' Length and holder kind are both set, so uchwyt_Click passes its checks.
                      ' Index 0, pojedynczy, gives uchwyt_rodzaj 1 and opens uchwyt_modern_poj.
                      Kliknij(okno.Button1)
                      Dim uchwyt = Okna.uchwyt_modern_poj
                      Assert.True(uchwyt.Visible)
                      Kliknij(uchwyt.PictureBox2)
                      uchwyt.uchwyt_dł_ComboBox1.SelectedItem = "L=80"
                      Kliknij(uchwyt.Button1)
                      ' 350 cm with this holder has a single division, 2 x 175cm with three
                      ' holders and one connector, so the holder window writes it into karnisz
                      ' itself and the MODERN 40 end caps open next.
                      Assert.Equal("2 x 175cm", karnisz.rura_ilość_text)
                      Assert.Equal("3", karnisz.ilość_uchwytów)
                      Assert.Equal("1", karnisz.ilość_łączników)
                      Dim końcówka = Okna.końcówka_modern_40
                      Assert.True(końcówka.Visible)
                      Kliknij(końcówka.k2)
                      Kliknij(końcówka.Button2)
                      ' Closing the end-cap window fires modern_40_80_Activated through the
                      ' FormClosed handler added in uchwyt_Click. Because karnisz.moduł equals the
                      ' form's Name, the fields get filled.
                      Assert.False(końcówka.Visible)
                      Assert.Equal("uchwyt ścienny  MODERN 40", okno.uchwyt_opis_txt.Text)
                      Assert.Equal("L=80", okno.uchwyt_dł_txt.Text)
                      Assert.Equal("2 x 175cm", okno.rura_ilość_txt.Text)
                      Assert.Equal("3", okno.ilość_uchwytów_txt.Text)
                      Assert.Equal("1", okno.ilość_łączników_txt.Text)
                      Assert.Equal("końcówka CRYSTALLIZED MODERN 40 kolor INOX", okno.końcówka_1_txt.Text)
                      ' Both fields show cena_zestawu, the cap price doubled for the pair, so 150
                      ' here means a końcówka_1_cena of 75.
                      Assert.Equal("150", okno.końcówka_1_cena_txt.Text)
                      Assert.Equal("150", okno.cena_zestawu_txt.Text)
                      ' rabat_Click copies the shown total back into karnisz.cena_zestawu, giving
                      ' 150, then closes and reopens rabat_wyliczenie.
                      Kliknij(okno.Button2)
                      Assert.Equal(150D, karnisz.cena_zestawu)
                      Assert.True(Okna.rabat_wyliczenie.Visible)

                      ' 450 cm to dwie rury 2 x 225cm, więc jeden łącznik
                      okno.ComboBox4.SelectedItem = "450"
                      ' Button1 reruns the whole chain for 450 cm; the holder window again finds
                      ' one division, 2 x 225cm with one connector.
                      Kliknij(okno.Button1)
                      Kliknij(Okna.uchwyt_modern_poj.PictureBox2)
                      Okna.uchwyt_modern_poj.uchwyt_dł_ComboBox1.SelectedItem = "L=80"
                      Kliknij(Okna.uchwyt_modern_poj.Button1)
                      Kliknij(Okna.końcówka_modern_40.k2)
                      Kliknij(Okna.końcówka_modern_40.Button2)
                      Assert.Equal({"2 x 225cm", "3", "1"}, {okno.rura_ilość_txt.Text, okno.ilość_uchwytów_txt.Text, okno.ilość_łączników_txt.Text})
                      ' Index 5 gives uchwyt_rodzaj 3 and opens uchwyt_modern_potr_m_szyna_szyna.
                      ' The division is read from karnisz right after confirming, before any end
                      ' cap is chosen.
                      okno.ComboBox1.SelectedItem = "potrójny modern / szyna / szyna"
                      Kliknij(okno.Button1)
                      Kliknij(Okna.uchwyt_modern_potr_m_szyna_szyna.PictureBox2)
                      Okna.uchwyt_modern_potr_m_szyna_szyna.uchwyt_dł_ComboBox1.SelectedItem = "L=80"
                      Kliknij(Okna.uchwyt_modern_potr_m_szyna_szyna.Button1)
                      Assert.Equal({"2 x 225cm", "1"}, {karnisz.rura_ilość_text, karnisz.ilość_łączników})
                  End Sub)
    End Sub

    ''' <summary>
    ''' MODERN 80, 300 cm, uchwyt podwójny modern / rura: łączniki proponują dwa podziały, a wybrany
    ''' drugi trafia do karnisz, otwiera końcówki MODERN 80 i po nich wraca do formularza.
    ''' </summary>
    <Fact>
    Sub Modern_80_300_wybór_podziału_w_łącznikach()
        NaWątkuUI(Sub()
                      karnisz.rura_ilość_text = "" : karnisz.ilość_uchwytów = "" : karnisz.ilość_łączników = ""
                      Dim okno = Okna.modern_40_80
                      ' Opened without the main window; modern_80_o later makes the choice go to
                      ' końcówka_modern_80.
                      okno.Show()
                      Kliknij(okno.modern_80_o)
                      okno.ComboBox4.SelectedItem = "300"
                      okno.ComboBox1.SelectedItem = "podwójny modern / rura"
                      Kliknij(okno.Button1)
                      ' Index 1 falls in the 1 to 2 range, so uchwyt_rodzaj becomes 2 and
                      ' uchwyt_modern_pod_m_rura opens.
                      Assert.Equal("2", karnisz.uchwyt_rodzaj)
                      Dim uchwyt = Okna.uchwyt_modern_pod_m_rura
                      Kliknij(uchwyt.PictureBox1)
                      uchwyt.uchwyt_dł_ComboBox1.SelectedItem = "L=90"
                      Kliknij(uchwyt.Button1)
                      Assert.Equal("uchwyt sufitowy podwójny modern / rura  MODERN 80", karnisz.uchwyt_opis)
                      ' 300 cm with this holder leaves two divisions, so confirming opens łączniki
                      ' offering 1 x 300cm (3 holders, no connector) and 2 x 150cm (3 holders, 1
                      ' connector).
                      Dim wybór = Okna.łączniki
                      Assert.True(wybór.Visible)
                      Assert.Equal({"1 x 300cm", "3", "0", "2 x 150cm", "3", "1"}, {wybór.RadioButton1.Text, wybór.Label1.Text, wybór.Label2.Text, wybór.RadioButton2.Text, wybór.Label3.Text, wybór.Label4.Text})
                      Kliknij(wybór.RadioButton2)
                      ' Button1 writes the second option's text and labels into karnisz, opens
                      ' końcówka_modern_80 because modern_40_o is unchecked, and closes łączniki.
                      Kliknij(wybór.Button1)
                      Assert.False(wybór.Visible)
                      Assert.Equal("2 x 150cm", karnisz.rura_ilość_text)
                      Assert.Equal("3", karnisz.ilość_uchwytów)
                      Assert.Equal("1", karnisz.ilość_łączników)
                      Dim końcówka = Okna.końcówka_modern_80
                      Assert.True(końcówka.Visible)
                      Kliknij(końcówka.k2)
                      Kliknij(końcówka.Button2)
                      Assert.Equal({"2 x 150cm", "3", "1"}, {okno.rura_ilość_txt.Text, okno.ilość_uchwytów_txt.Text, okno.ilość_łączników_txt.Text})
                      ' The total of 180 is the pair price, so the MODERN 80 cap is priced at 90
                      ' each.
                      Assert.Equal({"końcówka CRYSTALLIZED MODERN 80 kolor INOX", "180"}, {okno.końcówka_1_txt.Text, okno.cena_zestawu_txt.Text})
                  End Sub)
    End Sub

    ''' <summary>
    ''' Odmowy formularza, trzech okien uchwytów i łączników bez wyboru; zaczep rolety zwijanej
    ''' tylko przy uchwycie ściennym L=50; uchwyt uniwersalny chowa i odznacza uchwyt rolety rzymskiej.
    ''' </summary>
    <Fact>
    Sub Modern_odmowy_i_opcje_rolet()
        NaWątkuUI(Sub()
                      Dim okno = Okna.modern_40_80
                      okno.Show()
                      ' Length is checked before holder kind, and after both refusals only
                      ' modern_40_80 is open.
                      Assert.Equal({"proszę wybrać długość"}, Komunikaty(Sub() Kliknij(okno.Button1)))
                      okno.ComboBox4.SelectedItem = "350"
                      Assert.Equal({"proszę wybrać rodzaj uchwytu"}, Komunikaty(Sub() Kliknij(okno.Button1)))
                      Assert.Equal(1, Application.OpenForms.Count)

                      ' bez typu albo bez długości uchwytu tylko komunikat; nic dalej się nie otwiera
                      Dim uchwyty As Form() = {Okna.uchwyt_modern_pod_m_rura, Okna.uchwyt_modern_pod_m_szyna, Okna.uchwyt_modern_potr_m_rura_rura}
                      ' Indices 1 to 3 open the two double windows and the first triple one. Each
                      ' refuses confirmation first without a type, then, after PictureBox1,
                      ' without a length. Only it and modern_40_80 stay open, so it is closed
                      ' before the next index.
                      For i = 1 To 3
                          okno.ComboBox1.SelectedIndex = i
                          Kliknij(okno.Button1)
                          ' The array is typed as Form, so the confirm button is found by its
                          ' control name.
                          Dim zatwierdź = uchwyty(i - 1).Controls("Button1")
                          Assert.Equal({"proszę wybrać typ uchwytu"}, Komunikaty(Sub() Kliknij(zatwierdź)))
                          Kliknij(uchwyty(i - 1).Controls("PictureBox1"))
                          Assert.Equal({"proszę wybrać długość uchwytu L="}, Komunikaty(Sub() Kliknij(zatwierdź)))
                          Assert.Equal(2, Application.OpenForms.Count)
                          uchwyty(i - 1).Close()
                      Next
                      okno.ComboBox1.SelectedItem = "pojedynczy"

                      ' The roll-blind hook option is ticked before each run; after confirming, it
                      ' stays visible and ticked only for L=50 and is hidden and unticked for
                      ' L=80.
                      For Each długość In {"L=50", "L=80"}
                          okno.zaczep_rolety_zwijanej_o.Checked = True
                          Kliknij(okno.Button1)
                          Dim uchwyt = Okna.uchwyt_modern_poj
                          Kliknij(uchwyt.PictureBox2)
                          uchwyt.uchwyt_dł_ComboBox1.SelectedItem = długość
                          Kliknij(uchwyt.Button1)
                          Assert.Equal(długość = "L=50", okno.zaczep_rolety_zwijanej_o.Visible)
                          Assert.Equal(długość = "L=50", okno.zaczep_rolety_zwijanej_o.Checked)
                      Next

                      okno.uchwyt_rolety_rzymskiej_o.Checked = True
                      Kliknij(okno.Button1)
                      ' Picking PictureBox3, the universal holder, hides and unticks the
                      ' roman-blind option at once, without confirming the holder window.
                      Kliknij(Okna.uchwyt_modern_poj.PictureBox3)
                      Assert.False(okno.uchwyt_rolety_rzymskiej_o.Visible)
                      Assert.False(okno.uchwyt_rolety_rzymskiej_o.Checked)

                      Dim wybór = Okna.łączniki
                      wybór.Show()
                      ' With neither option chosen, łączniki only shows the message, writes
                      ' nothing and stays open.
                      Assert.Equal({"proszę wybrać podział"}, Komunikaty(Sub() Kliknij(wybór.Button1)))
                      Assert.True(wybór.Visible)
                  End Sub)
    End Sub

End Class
