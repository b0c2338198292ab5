' Lets the user pick one of seven end-piece options from a group of 33 selectable controls named
' k2_1 to k2_33, and records the choice on the shared karnisz object. Each handler follows the
' same path: it runs optional availability checks against karnisz, clears the border of all 33
' controls, gives the clicked control a 3D border, and then writes the option's name into
' karnisz.końcówka_2 and its price into karnisz.końcówka_2_cena. A refused click shows a message
' and returns before any of those steps, so the earlier highlight and the stored name and price
' stay as they were. The border is the only visual marker of the current choice, so the full reset
' is what keeps a single control highlighted.
Partial Public Class końcówka_fi_20_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects "zaślepka" at a price of 15. This is the only handler here with two guards, and they
    ''' run in order: with kolor "poler" and uchwyt_rodzaj 5, the user sees only the colour message.
    ''' </summary>
    Private Sub k2_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_1.Click
        ' A "poler" finish blocks this option. The message lists the finishes that allow it, and
        ' Exit Sub leaves the selection untouched. The same check guards k2_5, k2_6 and k2_7, but
        ' not k2_2, k2_3 or k2_4.
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", vbInformation)
            Exit Sub
        End If
        ' Holder types 4 and 5 also block this option, with their own message. VB's Or evaluates
        ' both comparisons, which does no harm here because they only read a field.
        If karnisz.uchwyt_rodzaj = 4 Or karnisz.uchwyt_rodzaj = 5 Then
            MsgBox("dostępne na rurę", vbInformation)
            Exit Sub
        End If

        ' All 33 borders are cleared, including the clicked control's, so exactly one control ends
        ' up highlighted whatever was chosen before. A control added to the group must be cleared
        ' in every handler, or two highlights could remain.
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
        ' Fixed3D is set after the reset, so it overrides the None given to this control a few
        ' lines above.
        k2_1.BorderStyle = BorderStyle.Fixed3D
        ' The name and price are written only after the guards pass and after the border change.
        ' After any click handled here, the stored pair therefore matches the highlighted control.
        karnisz.końcówka_2 = "zaślepka"
        ' The price is written as the text "15", while k2_2 assigns the number 15 for the same
        ' amount.
        karnisz.końcówka_2_cena = "15" '15
    End Sub

    ''' <summary>
    ''' Selects "walec" at 15 with no availability check, so it can be chosen with any finish or
    ''' holder type, including "poler".
    ''' </summary>
    Private Sub k2_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_2.Click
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
        ' Only this control keeps a visible border once the reset above has run.
        k2_2.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "walec"
        karnisz.końcówka_2_cena = 15 '15
    End Sub

    ''' <summary>
    ''' Selects "półkula" with no check. From this option on, every choice in this group costs 40,
    ''' against 15 for the first two.
    ''' </summary>
    Private Sub k2_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_3.Click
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
        k2_3.BorderStyle = BorderStyle.Fixed3D
        ' Example: a click here after "walec" was chosen changes karnisz from "walec"/15 to
        ' "półkula"/40 in one step.
        karnisz.końcówka_2 = "półkula"
        karnisz.końcówka_2_cena = 40
    End Sub

    ''' <summary>
    ''' Selects the ball option at 40, which is open to every finish and holder type, like k2_2 and
    ''' k2_3.
    ''' </summary>
    Private Sub k2_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_4.Click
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
        k2_4.BorderStyle = BorderStyle.Fixed3D
        ' The stored name ends with a space, so anything that compares końcówka_2 against this
        ' option must include that space.
        karnisz.końcówka_2 = "kula "
        karnisz.końcówka_2_cena = 40
    End Sub

    ''' <summary>
    ''' Selects "stożek" at 40. Only the "poler" finish blocks it; unlike k2_1, the holder type is
    ''' not checked.
    ''' </summary>
    Private Sub k2_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_5.Click
        ' Example: with kolor "poler" and "półkula"/40 already chosen, a click here shows the
        ' message and karnisz still holds "półkula" and 40, with k2_3 still highlighted.
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", vbInformation)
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
        ' Marks this control as the current choice once the guard has passed.
        k2_5.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "stożek"
        karnisz.końcówka_2_cena = 40
    End Sub

    ''' <summary>
    ''' Selects "łezka" at 40, with the same "poler" restriction as k2_5 and k2_7.
    ''' </summary>
    Private Sub k2_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_6.Click
        ' The guard has to come before the border reset. If it came later, a refused click would
        ' leave no control highlighted while karnisz still held the old choice.
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", vbInformation)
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
        k2_6.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "łezka"
        karnisz.końcówka_2_cena = 40
    End Sub

    ''' <summary>
    ''' Selects "trapez" at 40. It is the last of the seven options handled here and shares the
    ''' "poler" restriction.
    ''' </summary>
    Private Sub k2_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_7.Click
        ' As in the other guarded handlers, the check only reads karnisz.kolor and changes nothing
        ' when it refuses.
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", vbInformation)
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
        ' The highlight moves to this control only when the finish is not "poler".
        k2_7.BorderStyle = BorderStyle.Fixed3D
        ' The name and price are updated together, so końcówka_2 and końcówka_2_cena never
        ' describe different options after this handler runs.
        karnisz.końcówka_2 = "trapez"
        karnisz.końcówka_2_cena = 40
    End Sub

End Class
