Imports System.Drawing
Imports System.Drawing.Printing
Imports wycena_łuku

''' <summary>
''' Wydruk instrukcji bez drukarki. Pod Mono PrintDocument.Print() (przycisk "drukuj") wymaga
''' zainstalowanej drukarki nawet z PreviewPrintController (PageSettings.PaperSize sprawdza
''' PrinterSettings.IsValid), więc test podaje PrintPage czarny arkusz: biały obrazek zastępczy
''' narysowany w punkcie (30, 30) zmienia tam piksel na biały.
''' </summary>
Public Class InstrukcjeTests

    Function Drukuj(okno As instrukcje) As Bitmap
        Dim arkusz As New Bitmap(100, 100)
        Using g = Graphics.FromImage(arkusz)
            g.Clear(Color.Black)
            Dim strona As New PrintPageEventArgs(g, New Rectangle(0, 0, 100, 100), New Rectangle(0, 0, 100, 100), Nothing)
            GetType(PrintDocument).GetMethod("OnPrintPage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(okno.PrintDocument1, {strona})
        End Using
        Return arkusz
    End Function

    ''' <summary>Strona 1 do 5 otwarta z okna głównego: wydruk rysuje jej obrazek, czyści wybór i zamyka okno.</summary>
    <Fact>
    Sub Drukuj_stronę_instrukcji()
        NaWątkuUI(Sub()
                      Dim główne = Okna.wyceniacz
                      główne.Show()
                      For Each przycisk In {główne.Button9, główne.Button10, główne.Button11, główne.Button12, główne.Button13}
                          Kliknij(przycisk)
                          Dim okno = Okna.instrukcje
                          Assert.Equal(Color.White.ToArgb(), Drukuj(okno).GetPixel(30, 30).ToArgb())
                          Assert.Equal(0, karnisz.instrukcja)
                          Assert.True(okno.IsDisposed, przycisk.Text)
                      Next
                  End Sub)
    End Sub

    ''' <summary>Strona spoza 1 do 5: nic nie jest rysowane, wybór i okno zostają.</summary>
    <Fact>
    Sub Strona_spoza_zakresu_nie_zamyka_okna()
        NaWątkuUI(Sub()
                      karnisz.instrukcja = 6
                      Dim okno = Okna.instrukcje
                      okno.Show()
                      Assert.Equal(Color.Black.ToArgb(), Drukuj(okno).GetPixel(30, 30).ToArgb())
                      Assert.Equal(6, karnisz.instrukcja)
                      Assert.True(okno.Visible)
                  End Sub)
    End Sub

End Class
