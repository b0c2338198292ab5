' Click handlers for one grid of 33 k2_ controls that let the user pick a single end-piece style
' and record it in the shared karnisz state. Each handler first checks choices already stored in
' karnisz (kolor, moduł, uchwyt_rodzaj). If the style is not offered for them, it shows an
' information box and returns without changing anything. Otherwise it clears the border of every
' k2_ control and gives the clicked one a Fixed3D border, so exactly one looks selected. It then
' writes the style name to karnisz.końcówka_2 and its price to karnisz.końcówka_2_cena, so later
' readers of those fields see only the last accepted click.
Partial Public Class końcówka_fi_30_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts the "prostokąt" style at price 40 unless karnisz.kolor blocks it; k2_10, k2_11 and
    ''' k2_12 follow the same pattern with only the name changed.
    ''' </summary>
    Private Sub k2_9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_9.Click
        ' Rejects the style when karnisz.kolor equals "poler". Exit Sub runs before any border or
        ' karnisz field is touched, so the previous selection keeps its highlight, name and price.
        ' For example, with kolor "poler" a click only shows the message, and with any other kolor
        ' the style is accepted.
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Clears the border on every control from k2_1 to k2_33, including the one just clicked,
        ' so a highlight left by any other handler in the grid is removed. A k2_ control left off
        ' this list would keep its old highlight next to the new one.
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        k2_10.BorderStyle = BorderStyle.None
        k2_11.BorderStyle = BorderStyle.None
        k2_12.BorderStyle = BorderStyle.None
        k2_13.BorderStyle = BorderStyle.None
        k2_14.BorderStyle = BorderStyle.None
        k2_15.BorderStyle = BorderStyle.None
        k2_16.BorderStyle = BorderStyle.None
        k2_17.BorderStyle = BorderStyle.None
        k2_18.BorderStyle = BorderStyle.None
        k2_19.BorderStyle = BorderStyle.None
        k2_20.BorderStyle = BorderStyle.None
        k2_21.BorderStyle = BorderStyle.None
        k2_22.BorderStyle = BorderStyle.None
        k2_23.BorderStyle = BorderStyle.None
        k2_24.BorderStyle = BorderStyle.None
        k2_25.BorderStyle = BorderStyle.None
        k2_26.BorderStyle = BorderStyle.None
        k2_27.BorderStyle = BorderStyle.None
        k2_28.BorderStyle = BorderStyle.None
        k2_29.BorderStyle = BorderStyle.None
        k2_30.BorderStyle = BorderStyle.None
        k2_31.BorderStyle = BorderStyle.None
        k2_32.BorderStyle = BorderStyle.None
        k2_33.BorderStyle = BorderStyle.None
        ' Runs after the reset so that the k2_9 line above cannot undo it. If it came before the
        ' reset, nothing would end up highlighted.
        k2_9.BorderStyle = BorderStyle.Fixed3D
        ' Name and price are written as a pair so they always describe the same style. Clicking
        ' the already-selected control rewrites the same values instead of deselecting it.
        karnisz.końcówka_2 = "prostokąt"
        ' The price is overwritten, not added to. Choosing k2_17 (15) and then k2_9 leaves
        ' końcówka_2_cena at 40, not 55.
        karnisz.końcówka_2_cena = 40


    End Sub

    Private Sub k2_10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_10.Click
        ' Same kolor gate and message as k2_9, so "poler" blocks this style and leaves the earlier
        ' choice in place.
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        k2_10.BorderStyle = BorderStyle.None
        k2_11.BorderStyle = BorderStyle.None
        k2_12.BorderStyle = BorderStyle.None
        k2_13.BorderStyle = BorderStyle.None
        k2_14.BorderStyle = BorderStyle.None
        k2_15.BorderStyle = BorderStyle.None
        k2_16.BorderStyle = BorderStyle.None
        k2_17.BorderStyle = BorderStyle.None
        k2_18.BorderStyle = BorderStyle.None
        k2_19.BorderStyle = BorderStyle.None
        k2_20.BorderStyle = BorderStyle.None
        k2_21.BorderStyle = BorderStyle.None
        k2_22.BorderStyle = BorderStyle.None
        k2_23.BorderStyle = BorderStyle.None
        k2_24.BorderStyle = BorderStyle.None
        k2_25.BorderStyle = BorderStyle.None
        k2_26.BorderStyle = BorderStyle.None
        k2_27.BorderStyle = BorderStyle.None
        k2_28.BorderStyle = BorderStyle.None
        k2_29.BorderStyle = BorderStyle.None
        k2_30.BorderStyle = BorderStyle.None
        k2_31.BorderStyle = BorderStyle.None
        k2_32.BorderStyle = BorderStyle.None
        k2_33.BorderStyle = BorderStyle.None
        ' Example: with kolor other than "poler", a click here raises k2_10 and lowers every other
        ' k2_ border, including a previously raised k2_9.
        k2_10.BorderStyle = BorderStyle.Fixed3D
        ' Replaces whatever name an earlier handler stored. Only one końcówka_2 value exists for
        ' this grid at a time.
        karnisz.końcówka_2 = "trójkąt"
        karnisz.końcówka_2_cena = 40


    End Sub

    Private Sub k2_11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_11.Click
        ' Same "poler" check as k2_9 and k2_10. Moduł and uchwyt_rodzaj are not consulted for this
        ' style.
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        k2_10.BorderStyle = BorderStyle.None
        k2_11.BorderStyle = BorderStyle.None
        k2_12.BorderStyle = BorderStyle.None
        k2_13.BorderStyle = BorderStyle.None
        k2_14.BorderStyle = BorderStyle.None
        k2_15.BorderStyle = BorderStyle.None
        k2_16.BorderStyle = BorderStyle.None
        k2_17.BorderStyle = BorderStyle.None
        k2_18.BorderStyle = BorderStyle.None
        k2_19.BorderStyle = BorderStyle.None
        k2_20.BorderStyle = BorderStyle.None
        k2_21.BorderStyle = BorderStyle.None
        k2_22.BorderStyle = BorderStyle.None
        k2_23.BorderStyle = BorderStyle.None
        k2_24.BorderStyle = BorderStyle.None
        k2_25.BorderStyle = BorderStyle.None
        k2_26.BorderStyle = BorderStyle.None
        k2_27.BorderStyle = BorderStyle.None
        k2_28.BorderStyle = BorderStyle.None
        k2_29.BorderStyle = BorderStyle.None
        k2_30.BorderStyle = BorderStyle.None
        k2_31.BorderStyle = BorderStyle.None
        k2_32.BorderStyle = BorderStyle.None
        k2_33.BorderStyle = BorderStyle.None
        ' The highlight is set only after all 33 borders are cleared, keeping the one-selected
        ' rule.
        k2_11.BorderStyle = BorderStyle.Fixed3D
        ' With this name, końcówka_2_cena below is again 40, the same price as the three handlers
        ' above.
        karnisz.końcówka_2 = "romb"
        karnisz.końcówka_2_cena = 40


    End Sub

    Private Sub k2_12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_12.Click
        ' Uses the same kolor gate as k2_9 to k2_11, so a "poler" kolor stops this handler before
        ' any state changes.
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        k2_10.BorderStyle = BorderStyle.None
        k2_11.BorderStyle = BorderStyle.None
        k2_12.BorderStyle = BorderStyle.None
        k2_13.BorderStyle = BorderStyle.None
        k2_14.BorderStyle = BorderStyle.None
        k2_15.BorderStyle = BorderStyle.None
        k2_16.BorderStyle = BorderStyle.None
        k2_17.BorderStyle = BorderStyle.None
        k2_18.BorderStyle = BorderStyle.None
        k2_19.BorderStyle = BorderStyle.None
        k2_20.BorderStyle = BorderStyle.None
        k2_21.BorderStyle = BorderStyle.None
        k2_22.BorderStyle = BorderStyle.None
        k2_23.BorderStyle = BorderStyle.None
        k2_24.BorderStyle = BorderStyle.None
        k2_25.BorderStyle = BorderStyle.None
        k2_26.BorderStyle = BorderStyle.None
        k2_27.BorderStyle = BorderStyle.None
        k2_28.BorderStyle = BorderStyle.None
        k2_29.BorderStyle = BorderStyle.None
        k2_30.BorderStyle = BorderStyle.None
        k2_31.BorderStyle = BorderStyle.None
        k2_32.BorderStyle = BorderStyle.None
        k2_33.BorderStyle = BorderStyle.None
        ' Reset and highlight order as in every handler: clear all, then raise the clicked
        ' control.
        k2_12.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "radiator"
        ' Uses the same 40 as k2_9 to k2_12, so switching among these four styles never changes
        ' końcówka_2_cena.
        karnisz.końcówka_2_cena = 40


    End Sub

    Private Sub k2_13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_13.Click
        ' Unlike k2_9 to k2_12, this gate tests karnisz.moduł against "techno_proste" and ignores
        ' kolor, so this style is accepted with kolor "poler". Chr(10) puts the colour list on a
        ' second line of the message box.
        If karnisz.moduł = "techno_proste" Then
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" + Chr(10) + "kolor poler antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        k2_10.BorderStyle = BorderStyle.None
        k2_11.BorderStyle = BorderStyle.None
        k2_12.BorderStyle = BorderStyle.None
        k2_13.BorderStyle = BorderStyle.None
        k2_14.BorderStyle = BorderStyle.None
        k2_15.BorderStyle = BorderStyle.None
        k2_16.BorderStyle = BorderStyle.None
        k2_17.BorderStyle = BorderStyle.None
        k2_18.BorderStyle = BorderStyle.None
        k2_19.BorderStyle = BorderStyle.None
        k2_20.BorderStyle = BorderStyle.None
        k2_21.BorderStyle = BorderStyle.None
        k2_22.BorderStyle = BorderStyle.None
        k2_23.BorderStyle = BorderStyle.None
        k2_24.BorderStyle = BorderStyle.None
        k2_25.BorderStyle = BorderStyle.None
        k2_26.BorderStyle = BorderStyle.None
        k2_27.BorderStyle = BorderStyle.None
        k2_28.BorderStyle = BorderStyle.None
        k2_29.BorderStyle = BorderStyle.None
        k2_30.BorderStyle = BorderStyle.None
        k2_31.BorderStyle = BorderStyle.None
        k2_32.BorderStyle = BorderStyle.None
        k2_33.BorderStyle = BorderStyle.None
        ' Raised only after the moduł check has passed and all borders have been cleared.
        k2_13.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "ozdobna talia"
        ' Still priced at 40, unlike the 15 set by k2_14, k2_16 and k2_17.
        karnisz.końcówka_2_cena = 40

    End Sub

    Private Sub k2_14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_14.Click
        ' Three gates run in order and the first match wins. With uchwyt_rodzaj 4 and moduł
        ' "techno_proste", the "dostępne na rurę" message appears. With uchwyt_rodzaj 5 and the
        ' same moduł, the collection message appears instead, because the check for 5 comes after
        ' the moduł check.
        If karnisz.uchwyt_rodzaj = 4 Then
            MsgBox("dostępne na rurę", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Kolor is not checked for this style, so "poler" does not block it here, unlike k2_15 and
        ' k2_17.
        If karnisz.moduł = "techno_proste" Then
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" + Chr(10) + "kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Gives the same message and outcome as the check for 4. Any uchwyt_rodzaj other than 4 or
        ' 5 passes both checks.
        If karnisz.uchwyt_rodzaj = 5 Then
            MsgBox("dostępne na rurę", MsgBoxStyle.Information)
            Exit Sub
        End If

        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        k2_10.BorderStyle = BorderStyle.None
        k2_11.BorderStyle = BorderStyle.None
        k2_12.BorderStyle = BorderStyle.None
        k2_13.BorderStyle = BorderStyle.None
        k2_14.BorderStyle = BorderStyle.None
        k2_15.BorderStyle = BorderStyle.None
        k2_16.BorderStyle = BorderStyle.None
        k2_17.BorderStyle = BorderStyle.None
        k2_18.BorderStyle = BorderStyle.None
        k2_19.BorderStyle = BorderStyle.None
        k2_20.BorderStyle = BorderStyle.None
        k2_21.BorderStyle = BorderStyle.None
        k2_22.BorderStyle = BorderStyle.None
        k2_23.BorderStyle = BorderStyle.None
        k2_24.BorderStyle = BorderStyle.None
        k2_25.BorderStyle = BorderStyle.None
        k2_26.BorderStyle = BorderStyle.None
        k2_27.BorderStyle = BorderStyle.None
        k2_28.BorderStyle = BorderStyle.None
        k2_29.BorderStyle = BorderStyle.None
        k2_30.BorderStyle = BorderStyle.None
        k2_31.BorderStyle = BorderStyle.None
        k2_32.BorderStyle = BorderStyle.None
        k2_33.BorderStyle = BorderStyle.None
        ' Reached only when none of the three gates matched, so the previous selection is replaced
        ' only for allowed combinations.
        k2_14.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "średnia ozdobna"
        ' Sets the lower price of 15. Moving from k2_13 (40) to this style drops końcówka_2_cena
        ' from 40 to 15.
        karnisz.końcówka_2_cena = 15

    End Sub

    Private Sub k2_15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_15.Click
        ' Two gates, moduł first and then kolor. With moduł "techno_proste" and kolor "poler",
        ' only the collection message is shown, because the first Exit Sub ends the handler.
        If karnisz.moduł = "techno_proste" Then
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" + Chr(10) + "kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Also rejects "poler". This message lists fewer colours than the one in k2_9 to k2_12.
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        k2_10.BorderStyle = BorderStyle.None
        k2_11.BorderStyle = BorderStyle.None
        k2_12.BorderStyle = BorderStyle.None
        k2_13.BorderStyle = BorderStyle.None
        k2_14.BorderStyle = BorderStyle.None
        k2_15.BorderStyle = BorderStyle.None
        k2_16.BorderStyle = BorderStyle.None
        k2_17.BorderStyle = BorderStyle.None
        k2_18.BorderStyle = BorderStyle.None
        k2_19.BorderStyle = BorderStyle.None
        k2_20.BorderStyle = BorderStyle.None
        k2_21.BorderStyle = BorderStyle.None
        k2_22.BorderStyle = BorderStyle.None
        k2_23.BorderStyle = BorderStyle.None
        k2_24.BorderStyle = BorderStyle.None
        k2_25.BorderStyle = BorderStyle.None
        k2_26.BorderStyle = BorderStyle.None
        k2_27.BorderStyle = BorderStyle.None
        k2_28.BorderStyle = BorderStyle.None
        k2_29.BorderStyle = BorderStyle.None
        k2_30.BorderStyle = BorderStyle.None
        k2_31.BorderStyle = BorderStyle.None
        k2_32.BorderStyle = BorderStyle.None
        k2_33.BorderStyle = BorderStyle.None
        ' Raised after the reset so that k2_15 alone carries the Fixed3D border.
        k2_15.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "talia art-deco"
        ' Priced at 40, matching k2_9 to k2_13, while the other "średnia" and "art-deco" entries
        ' in this file cost 15.
        karnisz.końcówka_2_cena = 40

    End Sub

    ''' <summary>
    ''' Checks uchwyt_rodzaj only against 4, then moduł, and never checks kolor. A value of 5 or a
    ''' kolor of "poler" therefore still reaches the selection below.
    ''' </summary>
    Private Sub k2_16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_16.Click
        If karnisz.uchwyt_rodzaj = 4 Then
            MsgBox("dostępne na rurę", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Same moduł message as k2_14 and k2_15. It is reached only when uchwyt_rodzaj is not 4.
        If karnisz.moduł = "techno_proste" Then
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" + Chr(10) + "kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        k2_10.BorderStyle = BorderStyle.None
        k2_11.BorderStyle = BorderStyle.None
        k2_12.BorderStyle = BorderStyle.None
        k2_13.BorderStyle = BorderStyle.None
        k2_14.BorderStyle = BorderStyle.None
        k2_15.BorderStyle = BorderStyle.None
        k2_16.BorderStyle = BorderStyle.None
        k2_17.BorderStyle = BorderStyle.None
        k2_18.BorderStyle = BorderStyle.None
        k2_19.BorderStyle = BorderStyle.None
        k2_20.BorderStyle = BorderStyle.None
        k2_21.BorderStyle = BorderStyle.None
        k2_22.BorderStyle = BorderStyle.None
        k2_23.BorderStyle = BorderStyle.None
        k2_24.BorderStyle = BorderStyle.None
        k2_25.BorderStyle = BorderStyle.None
        k2_26.BorderStyle = BorderStyle.None
        k2_27.BorderStyle = BorderStyle.None
        k2_28.BorderStyle = BorderStyle.None
        k2_29.BorderStyle = BorderStyle.None
        k2_30.BorderStyle = BorderStyle.None
        k2_31.BorderStyle = BorderStyle.None
        k2_32.BorderStyle = BorderStyle.None
        k2_33.BorderStyle = BorderStyle.None
        ' The clicked control is highlighted last, after every k2_ border, its own included, was
        ' cleared.
        k2_16.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "średnia gładka"
        ' Sets the same 15 as k2_14 and k2_17, so switching between these three changes only
        ' końcówka_2, not the price.
        karnisz.końcówka_2_cena = 15

    End Sub

    Private Sub k2_17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_17.Click
        ' This handler has the strictest set of gates in the file: uchwyt_rodzaj 4, then moduł
        ' "techno_proste", then kolor "poler". The first one that matches decides which message is
        ' shown, and any match leaves the earlier choice untouched.
        If karnisz.uchwyt_rodzaj = 4 Then
            MsgBox("dostępne na rurę", MsgBoxStyle.Information)
            Exit Sub
        End If

        If karnisz.moduł = "techno_proste" Then
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" + Chr(10) + "kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Checked last, so a "poler" kolor is reported only when the uchwyt_rodzaj and moduł
        ' checks have both passed.
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        k2_10.BorderStyle = BorderStyle.None
        k2_11.BorderStyle = BorderStyle.None
        k2_12.BorderStyle = BorderStyle.None
        k2_13.BorderStyle = BorderStyle.None
        k2_14.BorderStyle = BorderStyle.None
        k2_15.BorderStyle = BorderStyle.None
        k2_16.BorderStyle = BorderStyle.None
        k2_17.BorderStyle = BorderStyle.None
        k2_18.BorderStyle = BorderStyle.None
        k2_19.BorderStyle = BorderStyle.None
        k2_20.BorderStyle = BorderStyle.None
        k2_21.BorderStyle = BorderStyle.None
        k2_22.BorderStyle = BorderStyle.None
        k2_23.BorderStyle = BorderStyle.None
        k2_24.BorderStyle = BorderStyle.None
        k2_25.BorderStyle = BorderStyle.None
        k2_26.BorderStyle = BorderStyle.None
        k2_27.BorderStyle = BorderStyle.None
        k2_28.BorderStyle = BorderStyle.None
        k2_29.BorderStyle = BorderStyle.None
        k2_30.BorderStyle = BorderStyle.None
        k2_31.BorderStyle = BorderStyle.None
        k2_32.BorderStyle = BorderStyle.None
        k2_33.BorderStyle = BorderStyle.None
        ' Reached only when all three gates passed. The other 32 controls were just cleared, so
        ' only this one looks selected.
        k2_17.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "art-deco"
        ' Example: after choosing k2_15 at 40, a successful click here sets końcówka_2 to
        ' "art-deco" and lowers końcówka_2_cena to 15.
        karnisz.końcówka_2_cena = 15

    End Sub

End Class
