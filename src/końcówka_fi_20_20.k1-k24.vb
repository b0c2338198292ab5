Partial Public Class końcówka_fi_20_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' First rod, k1 to k14: the caps, prices and refusals of k2_1 to k2_14, except that the tube-only
    ''' refusal follows this rod as in k17 (uchwyt_rodzaj 5 only).
    ''' </summary>
    Private Sub k1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k1.Click
        ' The colour is tested before the bracket type, so with kolor "poler" and uchwyt_rodzaj 5
        ' together the user sees only the colour notice. After closing it, the user gets no word
        ' about the bracket. Swapping the two branches would change which notice appears but not
        ' the outcome, since either branch exits before any border or karnisz field is touched.
        If karnisz.kolor = "poler" Then
            ' MsgBox is modal, so the Exit Sub below runs only after the user closes the notice,
            ' and the handler returns without any change.
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        ElseIf karnisz.uchwyt_rodzaj = 5 Then
            ' Reached only when kolor is not "poler". For example, with kolor "inox" and
            ' uchwyt_rodzaj 5, this notice appears and the handler exits. The box raised before
            ' the click stays raised, and końcówka_1 keeps its old name and price.
            MsgBox("dostępne na rurę", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Clearing starts only after both refusals have passed, so a refused click cannot leave
        ' the form with no box raised while karnisz still holds the earlier cap.
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None
        ' k1 is raised after the clearing, not before, because the clearing list includes k1
        ' itself. Set first, it would be reset to None a few lines later, and no box would look
        ' chosen.
        k1.BorderStyle = BorderStyle.Fixed3D
        ' The name and price form a pair: zaślepka at 15. If a later click picks k3, both fields
        ' are overwritten to półkula and 40, so the price becomes 40, not 15 plus 40.
        karnisz.końcówka_1 = "zaślepka"
        ' The price 15 is also written by k2, k14, k16 and k17. Among those five, k2 and k16
        ' accept kolor "poler", while k1 and k17 refuse it.
        karnisz.końcówka_1_cena = 15
    End Sub

    ''' <summary>
    ''' Unlike k1, this handler has no checks, so walec is accepted with any colour, module and
    ''' bracket type. That includes kolor "poler" and uchwyt_rodzaj 5, which k1 refuses. Both caps
    ''' cost 15, so switching between them changes the name but not the price held in
    ''' końcówka_1_cena.
    ''' </summary>
    Private Sub k2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None
        ' Once this line runs, k2 is the only box raised, since all 33 were set to None just
        ' before. The order of the 33 clearing lines does not matter, as long as they all come
        ' before this one.
        k2.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "walec"
        karnisz.końcówka_1_cena = 15
    End Sub

    ''' <summary>
    ''' Like k2 and k4, the half-sphere cap has no refusal checks, so every click goes through. It
    ''' is the first handler in the row priced at 40; from k3 to k13, each accepted click writes 40.
    ''' </summary>
    Private Sub k3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k3.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None
        ' With no early exit above, this handler always ends with k3 raised and półkula at 40,
        ' whatever kolor, moduł and uchwyt_rodzaj hold.
        k3.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "półkula"
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' There are no checks here either. Kula is accepted in "poler" even though k5 to k12, which
    ''' share its price of 40, refuse that colour. With kolor "poler", this is the only 40 cap
    ''' between k4 and k12 that can still be chosen.
    ''' </summary>
    Private Sub k4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k4.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "kula "
        ' A click here after k2 moves końcówka_1_cena from 15 to 40. A click after k3 leaves the
        ' price at 40 and changes only the name.
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' Only the colour is tested here; the bracket type and module are not, so stożek is accepted
    ''' with uchwyt_rodzaj 5, which k1 refuses. The same single colour test opens each handler from
    ''' k5 to k12. A rule change for that colour therefore has to be made in all eight, and in k1.
    ''' </summary>
    Private Sub k5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k5.Click
        If karnisz.kolor = "poler" Then
            ' The notice lists the colours in which the cap can be had. It is the same text as in
            ' k1 and in k6 to k12, so any edit to the list has to be repeated in each of those
            ' handlers.
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None
        ' Reached only when kolor is not "poler". A refused click leaves the previous highlight
        ' and the previous końcówka_1 and końcówka_1_cena as they were, as in k1.
        k5.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "stożek"
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' Same pattern as k5: colour test, full clearing, raise, then name and price. For example,
    ''' kolor "antico" with moduł "techno_proste" and uchwyt_rodzaj 5 still ends with łezka at 40,
    ''' since neither moduł nor uchwyt_rodzaj is read here.
    ''' </summary>
    Private Sub k6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k6.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "łezka"
        ' The price is written after the name. Nothing between the two can exit, so both always
        ' change on the same click.
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' Trapez and the next handler's trapez ozdobny share the same check and the same price of 40.
    ''' Picking one after the other changes only the name stored in końcówka_1.
    ''' </summary>
    Private Sub k7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k7.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "trapez"
        ' After a refused click on k8, a click here still works if the colour has since changed.
        ' Each handler reads kolor afresh at the moment of the click.
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' The stored name is two words with a space between. It goes into końcówka_1 as one string,
    ''' replacing whatever name was there.
    ''' </summary>
    Private Sub k8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k8.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.Fixed3D
        ' Because the highlight and the fields are set in the same handler, the raised box and the
        ' stored name always agree after an accepted click.
        karnisz.końcówka_1 = "trapez ozdobny"
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' The colour test compares the whole string with "poler". Under VB's default binary
    ''' comparison, a value with different letter case or extra spaces would not match, and the cap
    ''' would be accepted.
    ''' </summary>
    Private Sub k9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k9.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "prostokąt"
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' Trójkąt follows the same refusal rule as k5 to k12. Traced with kolor "satyna" and any
    ''' module or bracket: the test is false, all 33 borders go to None, k10 goes to Fixed3D, and
    ''' końcówka_1_cena becomes 40.
    ''' </summary>
    Private Sub k10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k10.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "trójkąt"
        ' If k10 is clicked while already raised, the same name and 40 are written again and k10
        ' ends raised, so repeated clicks change nothing.
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' For romb, if the previous choice was a 15 cap such as k2 and this click is accepted,
    ''' końcówka_1_cena moves from 15 to 40. If it is refused for "poler", the price stays at 15 and
    ''' k2 stays raised.
    ''' </summary>
    Private Sub k11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k11.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "romb"
        ' Romb and radiator in k12 both write 40, so moving between them keeps the price and
        ' changes only the stored name.
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' Radiator closes the row of eight handlers that refuse only "poler". The next handler, k13,
    ''' tests the module instead and lets that colour through.
    ''' </summary>
    Private Sub k12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k12.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.Fixed3D
        ' When kolor is anything other than "poler", the click always reaches these two
        ' assignments.
        karnisz.końcówka_1 = "radiator"
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' This handler tests moduł alone, so ozdobna talia is accepted in "poler" and with
    ''' uchwyt_rodzaj 5. The click is refused only when moduł equals "techno_proste", and the user
    ''' then sees a two-line notice.
    ''' </summary>
    Private Sub k13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k13.Click
        If karnisz.moduł = "techno_proste" Then
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & "kolor poler antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' With moduł "techno_proste", the exit above means no box changes, so the previously
        ' raised cap still matches końcówka_1.
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None
        ' k13 is raised last, after its own border was cleared in the list above, so it ends as
        ' the single raised box.
        k13.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "ozdobna talia"
        ' k13 and k15 are the talia caps and both write 40, while the k14, k16 and k17 handlers
        ' around them write 15.
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' The module is tested first, then the bracket type; colour is never read. For example, moduł
    ''' "techno_proste" with uchwyt_rodzaj 5 shows only the collection notice, while another module
    ''' with uchwyt_rodzaj 5 shows the tube notice. With kolor "poler" and neither of those, the cap
    ''' is accepted.
    ''' </summary>
    Private Sub k14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k14.Click
        If karnisz.moduł = "techno_proste" Then
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & "kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        ElseIf karnisz.uchwyt_rodzaj = 5 Then
            ' Reached only when moduł is not "techno_proste" and uchwyt_rodzaj is 5. This is the
            ' same tube notice that k1 and k17 show.
            MsgBox("dostępne na rurę", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' A click arrives here only when both the module and bracket tests are false; kolor may
        ' hold any value, including "poler".
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "średnia ozdobna"
        ' The price of 15 is lower than the 40 written by k3 to k13. Moving from k13 to k14
        ' therefore lowers końcówka_1_cena from 40 to 15.
        karnisz.końcówka_1_cena = 15
    End Sub

    ''' <summary>
    ''' Talia art-deco cap, price 40. It is refused in the "techno_proste" module and in colour
    ''' "poler". The module is tested first, so its notice is the one shown when both apply.
    ''' </summary>
    Private Sub k15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k15.Click
        ' If moduł was never set, VB compares Nothing as an empty string, so this test is false
        ' and the click goes through. The same holds for kolor below.
        If karnisz.moduł = "techno_proste" Then
            ' vbLf splits the notice into two lines, collections first and colours second.
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & "kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        ElseIf karnisz.kolor = "poler" Then
            ' This notice is reached only outside "techno_proste", so it lists colours alone.
            MsgBox("dostępne kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The refusal checks above exit before this point, so a refused click keeps the earlier
        ' highlight and leaves końcówka_1 and końcówka_1_cena as they were. If the clearing moved
        ' above the checks, the form would show no choice while the quote still held the old cap.
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None

        ' This border is raised only after all 33 have been cleared, so this box is the only one
        ' raised. A picture box added to the form has to join the clearing list in every handler,
        ' or its border can stay raised next to the new choice.
        k15.BorderStyle = BorderStyle.Fixed3D
        ' Name and price are written together on every accepted click and replace the previous
        ' choice rather than adding to it, so the quote holds one cap with its own price. Clicking
        ' the same picture again writes the same values again.
        karnisz.końcówka_1 = "talia art-deco"
        ' k13 and k15 are the only handlers from k13 to k17 that write 40. k14, k16 and k17 write
        ' 15.
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' Średnia gładka cap, price 15.
    ''' </summary>
    Private Sub k16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k16.Click
        ' Only the module is checked here, so this cap is accepted in any colour, including
        ' "poler", which k15 and k17 refuse.
        If karnisz.moduł = "techno_proste" Then
            ' The notice text matches the one in k14, k15 and k17. Any wording change has to be
            ' copied to all four handlers, since k13 carries its own variant.
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & "kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' With moduł other than "techno_proste", for example with kolor "poler" and uchwyt_rodzaj
        ' 5, the click gets here. k17 would refuse that same state at its bracket test, and k15 at
        ' its colour test.
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None

        k16.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "średnia gładka"
        ' The 15 here matches k17, the art-deco cap that follows, so moving between the two
        ' changes only the stored name.
        karnisz.końcówka_1_cena = 15
    End Sub

    ''' <summary>
    ''' Art-deco cap, price 15. It is refused for bracket type 5, in the "techno_proste" module and
    ''' in colour "poler", tested in that order.
    ''' </summary>
    Private Sub k17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k17.Click
        ' The bracket check runs first, so with uchwyt_rodzaj equal to 5 the user sees only the
        ' bracket notice, even when the module or colour would also refuse this cap.
        If karnisz.uchwyt_rodzaj = 5 Then
            MsgBox("dostępne na rurę", MsgBoxStyle.Information)
            Exit Sub
        ElseIf karnisz.moduł = "techno_proste" Then
            ' Reached only when uchwyt_rodzaj is not 5. With moduł "techno_proste", this two-line
            ' notice is shown, and the colour is not looked at.
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & "kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        ElseIf karnisz.kolor = "poler" Then
            ' Reached only when uchwyt_rodzaj is not 5 and moduł is not "techno_proste". For
            ' example, kolor "poler" with any other module and bracket shows this single-line
            ' colour notice and keeps the earlier choice.
            MsgBox("dostępne kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' All three refusal branches exit before this point. A click reaches the clearing only
        ' with uchwyt_rodzaj not 5, moduł not "techno_proste" and kolor not "poler", so this
        ' handler has the most conditions of any shown.
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None

        k17.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "art-deco"
        ' The price is the same as for k14 and k16, so switching among those three caps never
        ' changes końcówka_1_cena, only końcówka_1.
        karnisz.końcówka_1_cena = 15
    End Sub

    ''' <summary>
    ''' The caps k18 to k24 have no checks, so they can be picked with any module, colour or bracket
    ''' type. Each costs 50.
    ''' </summary>
    Private Sub k18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k18.Click

        ' Nothing is tested before the clearing, so unlike most handlers before it, this click can
        ' never be refused. It always ends with k18 raised and ceramika melon ecru at 50.
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None

        ' A click on a box that is already raised clears it and raises it again, so repeated
        ' clicks leave the same state.
        k18.BorderStyle = BorderStyle.Fixed3D
        ' Ceramika melon ecru, melon brąz and melon czerwień in k18 to k20 differ only in the name
        ' written. Each replaces the previous końcówka_1 in full.
        karnisz.końcówka_1 = "ceramika melon ecru"
        ' Each handler carries its own price literal, so changing the price of the 50 caps means
        ' editing it in every one of the seven handlers from k18 to k24.
        karnisz.końcówka_1_cena = 50
    End Sub

    ''' <summary>
    ''' For example, with k3 chosen (półkula, 40), a click here clears k3's border, raises k19 and
    ''' moves końcówka_1_cena from 40 to 50. No colour or module notice appears, even for "poler" or
    ''' "techno_proste".
    ''' </summary>
    Private Sub k19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k19.Click

        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None

        k19.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "ceramika melon brąz"
        ' The 50 replaces any earlier price rather than being added to it. From k17 at 15, the
        ' field goes to 50, not 65.
        karnisz.końcówka_1_cena = 50
    End Sub

    ''' <summary>
    ''' The steps are the same as in k18 and k19. With moduł "techno_proste" and kolor "poler",
    ''' which together rule out all of k13 to k17, these melon caps are among those that stay
    ''' selectable.
    ''' </summary>
    Private Sub k20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k20.Click

        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None

        k20.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "ceramika melon czerwień"
        ' Repeating this click writes the same name and 50 again, and k20 ends raised as before.
        karnisz.końcówka_1_cena = 50
    End Sub

    ''' <summary>
    ''' Kula szkło mrożone costs 50 like the ceramic caps. Compare k4, whose name also begins with
    ''' kula but which writes 40.
    ''' </summary>
    Private Sub k21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k21.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None

        k21.BorderStyle = BorderStyle.Fixed3D
        ' k21 is raised only after its own border and the other 32 were reset, so no other box
        ' stays raised beside it.
        karnisz.końcówka_1 = "kula szkło mrożone"
        karnisz.końcówka_1_cena = 50
    End Sub

    ''' <summary>
    ''' Ceramika ul ecru starts the second ceramic set. As with k18, a repeat click rewrites the
    ''' same name and 50 without a notice.
    ''' </summary>
    Private Sub k22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k22.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None

        k22.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "ceramika ul ecru"
        ' The name and price are written with no condition between them, so they always change
        ' together on this click.
        karnisz.końcówka_1_cena = 50
    End Sub

    ''' <summary>
    ''' For example, after k17 (art-deco, 15), a click here moves końcówka_1_cena from 15 to 50 and
    ''' leaves only k23 raised.
    ''' </summary>
    Private Sub k23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k23.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None

        k23.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "ceramika ul brąz"
        ' The ecru and brąz ul caps in k22 and k23 both cost 50, so switching between them changes
        ' the name alone.
        karnisz.końcówka_1_cena = 50
    End Sub

    ''' <summary>
    ''' The last handler has the same order as the rest: clear all 33, raise its own box, then write
    ''' name and price. Since nothing here can exit early, writing the fields before the borders
    ''' would give the same end state.
    ''' </summary>
    Private Sub k24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k24.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None

        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None

        ' The raised border is the form's only record of which cap is picked. końcówka_1 holds the
        ' matching name once this handler finishes.
        k24.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "ul szkło zielone"
        ' Ul szkło zielone writes the same 50 as k18 to k23, so any of those seven can replace
        ' another without changing końcówka_1_cena.
        karnisz.końcówka_1_cena = 50
    End Sub

End Class
