' Four click handlers, one each for k30 to k33, follow the same flow. Each first tests
' karnisz.kolor or karnisz.moduł. If the option is refused, it shows an information message and
' returns with nothing changed. Otherwise it clears the border of all 33 controls k1 to k33, gives
' the clicked control a Fixed3D border, and writes a name and a price to karnisz.końcówka_1 and
' karnisz.końcówka_1_cena. Because every accepted click rewrites those two values, the last
' accepted click decides what karnisz holds.
Partial Public Class końcówka_fi_20
    Inherits System.Windows.Forms.Form

    Private Sub k30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k30.Click

        ' The check runs before any border is touched. So when karnisz.kolor is exactly "poler",
        ' the previous highlight and the stored końcówka_1 and końcówka_1_cena are left as they
        ' were.
        If karnisz.kolor = "poler" Then
            ' Information shows the notice with its icon. The user can only close it, so
            ' nothing is stored.
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If


        ' Every control from k1 to k33 is cleared, the clicked one included, so whichever control
        ' was highlighted before loses its border.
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


        ' Setting Fixed3D only after the clearing lines leaves exactly one highlighted control. If
        ' it were set before them, the line clearing k30 would erase it again.
        k30.BorderStyle = BorderStyle.Fixed3D
        ' The name and price replace whatever an earlier accepted click stored. After this click,
        ' końcówka_1_cena holds 140.
        karnisz.końcówka_1 = "prostokąt SWAROVSKI"
        karnisz.końcówka_1_cena = 140

    End Sub

    Private Sub k31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k31.Click

        ' This is the same colour guard as in k30_Click, with the same message.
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


        ' Only k31 keeps a Fixed3D border after the clearing above.
        k31.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "walec SWAROVSKI"
        ' Stores 75, replacing any earlier price, for example 140 left by k30.
        karnisz.końcówka_1_cena = 75

    End Sub

    Private Sub k32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k32.Click


        ' This guard tests karnisz.moduł instead of the colour. So with kolor "poler" this option
        ' is still accepted, unless moduł is "techno_proste".
        If karnisz.moduł = "techno_proste" Then
            ' Chr(10) is a line feed, so the message appears on two lines.
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & Chr(10) & "kolor: antico ; satyna ; poler", MsgBoxStyle.Information)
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


        k32.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "średnia gładka"
        ' k32 and k33 both store a price of 15, so only końcówka_1 distinguishes the two.
        karnisz.końcówka_1_cena = 15

    End Sub

    Private Sub k33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k33.Click

        ' The moduł test comes first. With moduł "techno_proste" and kolor "poler" together, only
        ' the first message appears. Either branch exits before any border changes.
        If karnisz.moduł = "techno_proste" Then
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & Chr(10) & "kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        ElseIf karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If


        ' As in the other handlers, all borders are cleared before k33 is marked below.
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


        k33.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "art-deco"
        ' The result is końcówka_1 "art-deco" at 15. A later accepted click on k30, k31 or k32
        ' replaces both values.
        karnisz.końcówka_1_cena = 15

    End Sub
End Class
