Imports wycena_łuku

Public Class RabatTests

    <Fact>
    Sub Rabat_10_procent_od_122()
        NaWątkuUI(Sub()
                      karnisz.cena_zestawu = 122
                      Dim okno = Okna.rabat_wyliczenie
                      okno.Show()
                      okno.TrackBar1.Value = 10
                      GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(okno.TrackBar1, {EventArgs.Empty})
                      Assert.Equal("12.2", okno.rabat_zł.Text)
                      Assert.Equal("109.8", okno.brutto_zł_z_rabatem.Text)
                      Assert.Equal("90", okno.netto_zł_z_rabatem.Text)
                  End Sub)
    End Sub

End Class
