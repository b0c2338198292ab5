' Click handlers for eleven selector controls, k9 through k19, each of which picks one end-piece
' option and records its name and price. Every handler runs the same sequence. An optional guard
' reads karnisz state and may reject the click with an information box. Otherwise the handler
' clears the border of all thirty-three selectors k1–k33, gives the clicked control a Fixed3D
' border, and writes karnisz.końcówka_1 and karnisz.końcówka_1_cena. The guards read karnisz.kolor
' and karnisz.moduł, which these handlers never change. Each accepted click overwrites the name
' and price pair left by the previous one, so the last accepted click decides both the highlighted
' control and the stored end piece.
Partial Public Class końcówka_fi_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects the "stożek" end piece at price 40, but only when karnisz.kolor is not "poler".
    ''' </summary>
    Private Sub k9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k9.Click
        ' The guard runs before any border is touched. A rejected click therefore leaves the
        ' previous highlight, karnisz.końcówka_1 and końcówka_1_cena exactly as they were. The
        ' test is an exact comparison with the single value "poler", so any other kolor lets the
        ' click through.
        If karnisz.kolor = "poler" Then
            ' The information box lists the colours this end piece is offered in: inox, antico and
            ' satyna. The click only succeeds once kolor holds something other than "poler".
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Every selector from k1 to k33 is reset, including k9 itself. Whichever control was
        ' highlighted before loses its border, whatever its number and whichever handler set it.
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

        ' This must come after the reset block; if it came before, the k9 line in that block would
        ' clear it again. Example: with k11 highlighted, clicking k9 ends with k11 at None and k9
        ' at Fixed3D.
        k9.BorderStyle = BorderStyle.Fixed3D

        ' Name and price are written one after the other with nothing in between that can exit, so
        ' the pair always describes the same option. A later accepted click on any of these
        ' handlers replaces both values.
        karnisz.końcówka_1 = "stożek"
        ' The price is overwritten, not added. Selecting k11 (50) and then k9 leaves
        ' końcówka_1_cena at 40, not 90.
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' Selects "łezka" at 40 under the same "poler" restriction as k9.
    ''' </summary>
    Private Sub k10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k10.Click
        ' A rejected click exits before the reset, so the earlier highlight and the stored end
        ' piece stay in force. Example: kolor "poler" with k11 chosen keeps "ceramika ul ecru" and
        ' 50.
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The full reset covers k10 too; only the assignment after this block leaves it bordered.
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

        ' Placed after the reset so k10 ends up as the only bordered selector among k1–k33.
        k10.BorderStyle = BorderStyle.Fixed3D

        ' This assignment, together with the 40 below, replaces whatever end piece an earlier
        ' click stored.
        karnisz.końcówka_1 = "łezka"
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' Selects "ceramika ul ecru" at 50. There is no guard, so the click is accepted for any kolor
    ''' or moduł value, including "poler" and "techno_proste".
    ''' </summary>
    Private Sub k11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k11.Click
        ' The reset runs unconditionally here, because nothing in this handler can reject the
        ' click.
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

        ' Set last, after the reset, so k11 is the one highlighted selector.
        k11.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "ceramika ul ecru"
        ' The price 50 matches k12, k13 and k17–k19; among those options only the stored name
        ' differs.
        karnisz.końcówka_1_cena = 50
    End Sub

    ''' <summary>
    ''' Works like k11, storing "ceramika ul brąz" at 50 with no guard.
    ''' </summary>
    Private Sub k12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k12.Click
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

        ' Must follow the reset block, which also clears k12.
        k12.BorderStyle = BorderStyle.Fixed3D

        ' Only this name separates the choice from k11, since both store the same price.
        karnisz.końcówka_1 = "ceramika ul brąz"
        karnisz.końcówka_1_cena = 50
    End Sub

    ''' <summary>
    ''' Unconditional selection of "kula szkło mrożone" at 50. It is accepted even when kolor is
    ''' "poler".
    ''' </summary>
    Private Sub k13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k13.Click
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

        ' Applied after every selector has been cleared, so only k13 stays bordered.
        k13.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "kula szkło mrożone"
        karnisz.końcówka_1_cena = 50
    End Sub

    ''' <summary>
    ''' The only handler in this file whose guard reads karnisz.moduł instead of kolor. It rejects
    ''' the click when moduł is exactly "techno_proste".
    ''' </summary>
    Private Sub k14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k14.Click
        ' Example: with moduł "techno_proste" and k9 highlighted, clicking k14 shows the box and
        ' returns, leaving k9 bordered and końcówka_1_cena at 40. kolor is not checked, so "poler"
        ' is accepted here.
        If karnisz.moduł = "techno_proste" Then
            ' The text is joined with vbLf, so the collection list and the colour list appear on
            ' separate lines of the box.
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & "kolor: antico ; satyna ; poler", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Reached only when moduł differs from "techno_proste"; from here on the handler behaves
        ' like the unguarded ones.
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

        ' Set after the reset so k14 is left as the sole highlighted selector.
        k14.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "średnia ozdobna"
        ' At 15 this is the lowest price set in this file, against 40 for the options restricted
        ' by "poler" and 50 for the unguarded ones.
        karnisz.końcówka_1_cena = 15
    End Sub

    ''' <summary>
    ''' Selects "trapez" at 40 and shares the "poler" restriction of k9 and k10.
    ''' </summary>
    Private Sub k15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k15.Click
        ' As in k9, a rejection exits before the reset, so the border state and stored values are
        ' left unchanged.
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

        ' Set after the reset; reversing the order would leave no selector highlighted.
        k15.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "trapez"
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' Selects "trapez ozdobny" at 40, guarded by the same kolor check as k15.
    ''' </summary>
    Private Sub k16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k16.Click
        ' The comparison is the same exact match on "poler"; any other colour lets the click
        ' through.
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

        ' Applied last so k16 is the only bordered control among k1–k33.
        k16.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "trapez ozdobny"
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' Unconditional selection of "kula szkło zielole" at 50, accepted for every kolor and moduł.
    ''' </summary>
    Private Sub k17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k17.Click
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

        ' Must stay after the reset, which includes k17.
        k17.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "kula szkło zielole"
        karnisz.końcówka_1_cena = 50

    End Sub

    ''' <summary>
    ''' Unconditional selection of "kula szkło pomarańcz" at 50.
    ''' </summary>
    Private Sub k18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k18.Click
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

        ' Placed after the reset, so k18 keeps its Fixed3D border.
        k18.BorderStyle = BorderStyle.Fixed3D

        ' k18 and k19 store different names at the same price, so końcówka_1 is the only field
        ' that tells these two choices apart.
        karnisz.końcówka_1 = "kula szkło pomarańcz"
        karnisz.końcówka_1_cena = 50
    End Sub

    ''' <summary>
    ''' Unconditional selection of "ul szkło pomarańcz" at 50; it follows the same
    ''' reset-then-highlight order as every other handler here.
    ''' </summary>
    Private Sub k19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k19.Click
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

        ' Comes after the reset of all thirty-three selectors, so k19 ends as the only highlighted
        ' one.
        k19.BorderStyle = BorderStyle.Fixed3D

        ' Overwrites any earlier end piece, even one chosen through a guarded handler such as k14.
        karnisz.końcówka_1 = "ul szkło pomarańcz"
        karnisz.końcówka_1_cena = 50
    End Sub

End Class
