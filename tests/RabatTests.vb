Imports wycena_łuku

Public Class RabatTests

    ''' <summary>
    ''' "rabat" wyceny otwiera okno od nowa na bieżącej cenie zestawu i od razu pokazuje wartość
    ''' brutto przy 0 %; suwak na 10 % od 122 zł daje netto, rabat i ceny po rabacie.
    ''' </summary>
    <Fact>
    Sub Rabat_10_procent_od_122()
        ' Button2 opens techno_gięte. The loop prices twice, first with k1 (70) and then with k8
        ' (240). Each "rabat" click must show the current price at 0 %, with a discount of 0.
        NaWątkuUI(Sub()
                      Okna.wyceniacz.Show()
                      Kliknij(Okna.wyceniacz.Button2)
                      Dim wycena = Okna.techno_gięte
                      wycena.ComboBox1.SelectedItem = "pojedynczy rura"
                      wycena.ComboBox2.SelectedItem = "satyna"
                      wycena.ComboBox3.SelectedItem = "ø 16"
                      For Each cena In {"70", "240"}
                          Kliknij(wycena.Button2)
                          Dim końcówki = Okna.końcówka_techno_fi_16
                          Kliknij(If(cena = "70", końcówki.k1, końcówki.k8))
                          Kliknij(końcówki.Button2)
                          Kliknij(wycena.Button3)
                          Assert.Equal({cena, "0", cena}, {Okna.rabat_wyliczenie.brutto_zł.Text, Okna.rabat_wyliczenie.rabat_zł.Text, Okna.rabat_wyliczenie.brutto_zł_z_rabatem.Text})
                      Next
                      ' Closing disposes the default instance, so the next Okna.rabat_wyliczenie
                      ' access builds a fresh window that reads cena_zestawu anew.
                      Okna.rabat_wyliczenie.Close()

                      karnisz.cena_zestawu = 122
                      Dim okno = Okna.rabat_wyliczenie
                      okno.Show()
                      okno.TrackBar1.Value = 10
                      ' Setting Value does not raise Scroll, so OnScroll is invoked by reflection.
                      ' The expected values work out as follows: 122 gross over 1.22 gives 100
                      ' net. A 10 % discount is 12.2, leaving 109.8 gross and 90 net. The text
                      ' uses a dot as the decimal separator.
                      GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(okno.TrackBar1, {EventArgs.Empty})
                      Assert.Equal("122", okno.brutto_zł.Text)
                      Assert.Equal("100", okno.netto_zł.Text)
                      Assert.Equal("12.2", okno.rabat_zł.Text)
                      Assert.Equal("109.8", okno.brutto_zł_z_rabatem.Text)
                      Assert.Equal("90", okno.netto_zł_z_rabatem.Text)
                  End Sub)
    End Sub

End Class
