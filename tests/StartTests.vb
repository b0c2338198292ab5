Imports wycena_łuku

Public Class StartTests

    ''' <summary>
    ''' Okno główne tworzone tak, jak robi to start programu (OnCreateMainForm), a jego przyciski
    ''' otwierają swoje okna bez wyjątku.
    ''' </summary>
    <Fact>
    Sub Okno_główne_otwiera_każde_okno()
        NaWątkuUI(Sub()
                      ' Builds the application object and calls its protected OnCreateMainForm
                      ' through reflection, the way program start does. MainForm must then be a
                      ' wyceniacz, or the assignment fails.
                      Dim aplikacja As New wycena_łuku.My.MyApplication()
                      Dim ukryte = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                      GetType(wycena_łuku.My.MyApplication).GetMethod("OnCreateMainForm", ukryte).Invoke(aplikacja, Nothing)
                      Dim główne As wyceniacz = GetType(wycena_łuku.My.MyApplication).GetProperty("MainForm", ukryte).GetValue(aplikacja)
                      główne.Show()
                      ' Button1 to Button8 are clicked in order. The otwarte array lists the
                      ' window each one opens, in the same order. Their Name is the assertion
                      ' message, so a failure names the window.
                      Dim przyciski() As Button = {główne.Button1, główne.Button2, główne.Button3, główne.Button4, główne.Button5, główne.Button6, główne.Button7, główne.Button8}
                      For Each przycisk In przyciski
                          Kliknij(przycisk)
                      Next
                      ' The check reads the default instances, so it passes only when the buttons
                      ' show those instances.
                      Dim otwarte() As Form = {Okna.techno_proste, Okna.techno_gięte, Okna.classic_artdeco_proste, Okna.classic_artdeco_gięte, Okna.Quadro_proste, Okna.modern_40_80, Okna.wymiarowanie_pion, Okna.wymiarowanie_poziom}
                      For Each okno In otwarte
                          Assert.True(okno.Visible, okno.Name)
                      Next
                  End Sub)
    End Sub

    ''' <summary>Każda strona instrukcji otwiera okno z tylko tym obrazkiem.</summary>
    <Fact>
    Sub Instrukcja_pokazuje_tylko_swoją_stronę()
        NaWątkuUI(Sub()
                      Dim główne = Okna.wyceniacz
                      główne.Show()
                      Dim przyciski() As Button = {główne.Button9, główne.Button10, główne.Button11, główne.Button12, główne.Button13}
                      ' All five buttons reuse the same instrukcje window without closing it.
                      ' After page n, only PictureBox n may be visible, so the previous page's
                      ' image must be hidden again.
                      For strona = 1 To 5
                          Kliknij(przyciski(strona - 1))
                          Dim okno = Okna.instrukcje
                          Assert.True(okno.Visible)
                          Dim obrazki() As PictureBox = {okno.PictureBox1, okno.PictureBox2, okno.PictureBox3, okno.PictureBox4, okno.PictureBox5}
                          For i = 1 To 5
                              Assert.Equal(i = strona, obrazki(i - 1).Visible)
                          Next
                      Next
                  End Sub)
    End Sub

End Class
