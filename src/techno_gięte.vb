''' <summary>
''' Wersja gięta: okna uchwytów nie otwierają końcówek, robi to przycisk "końcówki".
''' </summary>
Public Class techno_gięte

    Private Sub techno_gięte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gięcie = 1
    End Sub

End Class
