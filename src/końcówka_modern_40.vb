''' <summary>
''' Lets the user pick one of four options by clicking controls k1 to k4. Each click raises only the
''' clicked control's border and writes a description and unit price into the shared karnisz fields.
''' Load clears those fields, Timer1 repeatedly copies the current choice into
''' rodzaj_końcówki_1_txt, and Button2 closes the form only after a choice exists.
''' </summary>
Public Class końcówka_modern_40

    Private Sub k1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k1.Click

        ' Resetting all four borders before raising the clicked one keeps exactly one control
        ' highlighted.
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k1.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "końcówka płaska MODERN 40 kolor INOX"
        ' This is the price of one piece; Timer1 shows it doubled for a two-piece set, so 25
        ' appears as 50.
        karnisz.końcówka_1_cena = 25

    End Sub

    Private Sub k2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "końcówka CRYSTALLIZED MODERN 40 kolor INOX"
        karnisz.końcówka_1_cena = 75
    End Sub

    Private Sub k3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k3.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "końcówka płaska MODERN 40 kolor POLER"
        karnisz.końcówka_1_cena = 25
    End Sub

    Private Sub k4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k4.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "końcówka CRYSTALLIZED MODERN 40 kolor POLER"
        karnisz.końcówka_1_cena = 75
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Load sets końcówka_1 to an empty string, so an empty value here means nothing was picked
        ' and the form stays open.
        If karnisz.końcówka_1 = "" Then
            MsgBox("Proszę wybrać rodzaj końcówki", MsgBoxStyle.Information)
        Else

            Me.Close()

        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If karnisz.końcówka_1 <> "" Then
            ' The label is only refreshed on timer ticks, so it can briefly lag a click; picking
            ' k2 shows 75 * 2 = 150.
            rodzaj_końcówki_1_txt.Text = karnisz.końcówka_1 & "  " & karnisz.końcówka_1_cena * 2 & "  zł/kpl. 2szt."
        End If

    End Sub

    Private Sub końcówka_modern_40_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rodzaj_końcówki_1_txt.Text = ""
        ' Clearing on every load stops an earlier selection from passing the Button2 check.
        karnisz.końcówka_1 = ""
        karnisz.końcówka_1_cena = 0
    End Sub
End Class
