''' <summary>
''' A selection form for a pair of end pieces. Clicking one of the eight controls k1–k8 highlights
''' it, and stores its name and per-piece price in shared karnisz fields. Timer1 then shows that
''' choice with the price of a pair. Button2 copies the choice into the form named by karnisz.moduł
''' and closes. Load clears any earlier choice, so a new click is needed each time the form opens.
''' </summary>
Public Class końcówka_techno_fi_16

    Private Sub k4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k4.Click

        ' Every handler resets all eight borders before raising its own control, so only one
        ' option looks selected at a time; the clicked control is cleared here too and raised
        ' again below.
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k4.BorderStyle = BorderStyle.Fixed3D

        ' The name and per-piece price go only into the shared karnisz fields. Timer1 and Button2
        ' read them from there, not from the controls' borders.
        karnisz.końcówka_1 = "trapez"
        karnisz.końcówka_1_cena = 35

    End Sub

    Private Sub k1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k1.Click

        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k1.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "kóla"
        karnisz.końcówka_1_cena = 35

    End Sub

    Private Sub k2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2.Click

        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k2.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "półkula"
        karnisz.końcówka_1_cena = 35

    End Sub

    Private Sub k6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k6.Click

        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k6.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "radiator"
        karnisz.końcówka_1_cena = 35

    End Sub

    Private Sub k3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k3.Click

        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k3.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "walec"
        ' Walec is the cheaper option at 15 per piece, so the label and the copied total show 30
        ' for the pair.
        karnisz.końcówka_1_cena = 15

    End Sub

    Private Sub końcówka_techno_fi_16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caption shows the shared karnisz.kolor value set before this form opens.
        Me.Text = karnisz.kolor
        Me.rodzaj_końcówki_1_txt.Text = ""
        ' Clearing the name makes Button2 refuse until an option is clicked in this session. The
        ' price is left as it was, but it is only read once a name is set.
        karnisz.końcówka_1 = ""
    End Sub

    Private Sub k8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k8.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k8.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "kula ø 40 SWAROVSKI"
        ' The crystal options cost 120 per piece, so a pair comes to 240.
        karnisz.końcówka_1_cena = 120

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' An empty name means no option was clicked since Load. A message is shown, and nothing is
        ' copied or closed.
        If karnisz.końcówka_1 = "" Then MsgBox("Proszę wybrać rodzaj końcówki", MsgBoxStyle.Information) : Exit Sub

        ' Only these two moduł values are handled. Any other value copies nothing and leaves this
        ' form open, with no message.
        Select Case karnisz.moduł

            Case "techno_gięte"

                techno_gięte.końcówka_1_txt.Text = karnisz.końcówka_1
                ' The quantity is fixed at a pair, matching the doubled price on the next line.
                techno_gięte.końcówka_1_ilość_txt.Text = "2"
                ' The pair total is the unit price times two, for example 35 becomes 70. The
                ' result is converted to text implicitly on assignment.
                techno_gięte.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                ' The form closes only after the target form's fields are filled.
                Me.Close()

            Case "techno_proste"
                techno_proste.końcówka_1_txt.Text = karnisz.końcówka_1
                techno_proste.końcówka_1_ilość_txt.Text = "2"
                techno_proste.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                Me.Close()

        End Select

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The label is refreshed on each tick rather than by the click handlers, so it can lag a
        ' click by one interval. For example, k5 would show "trapez ozdobny  70  zł/kpl. 2szt.".
        If karnisz.końcówka_1 <> "" Then rodzaj_końcówki_1_txt.Text = karnisz.końcówka_1 & "  " & karnisz.końcówka_1_cena * 2 & "  " & "zł/kpl. 2szt."

    End Sub

    Private Sub k7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k7.Click

        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k7.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "półkula ø 40 SWAROVSKI"
        karnisz.końcówka_1_cena = 120

    End Sub

    Private Sub k5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k5.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k5.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "trapez ozdobny"
        karnisz.końcówka_1_cena = 35
    End Sub
End Class
