''' <summary>
''' Lets the user pick one of four curtain rod end-cap options, storing the chosen description and
''' unit price in shared karnisz fields. Load resets those fields, each click handler marks one
''' control and sets them, a timer copies the choice into the label, and the confirm button closes
''' the form only after a choice is made.
''' </summary>
Public Class końcówka_modern_80
    Private Sub k1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k1.Click
        ' Clearing all four borders before raising the clicked control keeps exactly one marked as
        ' chosen; k2 to k4 follow the same pattern.
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k1.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "końcówka płaska MODERN 80 kolor INOX"
        ' Price is per piece; Timer1_Tick doubles it for the two-piece set, so 30 shows as 60.
        karnisz.końcówka_1_cena = 30
    End Sub

    Private Sub k2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "końcówka CRYSTALLIZED MODERN 80 kolor INOX"
        karnisz.końcówka_1_cena = 90
    End Sub

    Private Sub k3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k3.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "końcówka płaska MODERN 80 kolor POLER"
        karnisz.końcówka_1_cena = 30
    End Sub

    Private Sub k4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k4.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "końcówka CRYSTALLIZED MODERN 80 kolor POLER"
        karnisz.końcówka_1_cena = 90
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' An empty description means nothing was clicked since Load cleared it.
        If karnisz.końcówka_1 = "" Then
            MsgBox("Proszę wybrać rodzaj końcówki", MsgBoxStyle.Information)
        Else
            Me.Close()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If karnisz.końcówka_1 <> "" Then
            ' With a price of 90, the label shows the description followed by 180 zł per set of
            ' two.
            rodzaj_końcówki_1_txt.Text = karnisz.końcówka_1 & "  " & karnisz.końcówka_1_cena * 2 & "  zł/kpl. 2szt."
        End If
    End Sub

    Private Sub końcówka_modern_80_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.rodzaj_końcówki_1_txt.Text = ""
        ' Clearing here stops an earlier choice from satisfying the Button2 check.
        karnisz.końcówka_1 = ""
        karnisz.końcówka_1_cena = 0
    End Sub
End Class
