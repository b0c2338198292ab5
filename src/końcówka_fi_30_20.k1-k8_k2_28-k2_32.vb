' Handles clicks on two independent sets of selectable controls: one set named k1 to k20 and one
' named k2_1 to k2_33. Each click records the chosen item's label and price in the karnisz
' members, either końcówka_1 and końcówka_1_cena or końcówka_2 and końcówka_2_cena. Every handler
' follows the same steps: it clears the border on every control in its own set, gives the clicked
' control a Fixed3D border to mark the selection, and then overwrites the stored name and price.
' Some handlers first read karnisz.kolor, and k4 also reads karnisz.moduł. When the value rules
' the item out, the handler shows an information box and changes neither borders nor stored
' values. Neither set ever resets the other, so one choice from each set can be marked at the same
' time.
Partial Public Class końcówka_fi_30_20
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Selects k2_28 in the second set, but only when karnisz.kolor is not "poler". The price
    ''' written is a fixed 140, which replaces whatever końcówka_2_cena held before instead of
    ''' adding to it.
    ''' </summary>
    Private Sub k2_28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_28.Click
        ' The guard runs before any border change, so a refused click keeps the earlier highlight
        ' and the earlier końcówka_2 name and price. For example, if k2_31 was chosen before,
        ' końcówka_2_cena stays 190.
        If karnisz.kolor = "poler" Then
            ' MsgBox is modal, so the handler returns only after the user closes the box, and
            ' nothing else runs on this path.
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
        Else
            ' All 33 controls of the set are cleared, including the one just clicked, so the
            ' earlier highlight is removed wherever it was and at most one control in the set
            ' stays marked.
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
            ' This must come after the reset block, because k2_28 is also in that block and a
            ' Fixed3D set any earlier would be undone.
            k2_28.BorderStyle = BorderStyle.Fixed3D
            ' Name and price are written as a pair so that końcówka_2 and końcówka_2_cena always
            ' describe the same item. A new option added to this set needs to set both.
            karnisz.końcówka_2 = "prostokąt SWAROVSKI"
            karnisz.końcówka_2_cena = 140
        End If
    End Sub

    ''' <summary>
    ''' Uses the same guard and reset as k2_28_Click and the same price of 140. Switching between
    ''' k2_28 and k2_29 therefore changes only końcówka_2 and leaves końcówka_2_cena at 140.
    ''' </summary>
    Private Sub k2_29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_29.Click
        ' The guard is a whole-string equality test, so only the exact value "poler" blocks the
        ' choice, subject to the project's Option Compare setting. Any other kolor value,
        ' including an empty one, lets the selection go through.
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
        Else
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
            ' The highlight is set after the reset for the same reason as in k2_28_Click.
            k2_29.BorderStyle = BorderStyle.Fixed3D
            karnisz.końcówka_2 = "trapez SWAROVSKI"
            karnisz.końcówka_2_cena = 140
        End If
    End Sub

    ''' <summary>
    ''' This is the third guarded handler in the set. Like k2_28 and k2_29, it refuses when
    ''' karnisz.kolor is "poler" and otherwise stores the price 140.
    ''' </summary>
    Private Sub k2_30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_30.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
        Else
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
            ' Only k2_30 ends up with a Fixed3D border. Every other control in the set, including
            ' any that was marked before, was set to None just above.
            k2_30.BorderStyle = BorderStyle.Fixed3D
            karnisz.końcówka_2 = "radiator SWAROVSKI"
            karnisz.końcówka_2_cena = 140
        End If
    End Sub

    ''' <summary>
    ''' Unlike k2_28 to k2_30, this handler has no kolor check, so it selects k2_31 for every
    ''' colour, including "poler".
    ''' </summary>
    Private Sub k2_31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_31.Click
        ' The reset block is the same as in the guarded handlers. Here it runs on every click,
        ' because no condition comes before it.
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
        ' The highlight is applied last, after the full reset, so this control is the only one
        ' marked in the set.
        k2_31.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "kula SWAROVSKI"
        ' Worked trace: after choosing k2_28 the stored price is 140. Clicking here clears k2_28's
        ' border, marks k2_31 and overwrites końcówka_2_cena with 190, so the stored value is 190
        ' and not 330.
        karnisz.końcówka_2_cena = 190
    End Sub

    ''' <summary>
    ''' This handler has no guard, like k2_31_Click, so it selects k2_32 for every kolor value and
    ''' stores the price 160.
    ''' </summary>
    Private Sub k2_32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_32.Click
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
        ' As in the other handlers, the mark follows the reset of all 33 controls, which also
        ' clears any highlight left by k2_28 to k2_31.
        k2_32.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "półkula SWAROVSKI"
        ' Moving from k2_31 (190) to here lowers końcówka_2_cena to 160. Moving here from any of
        ' k2_28 to k2_30 (140) raises it to 160.
        karnisz.końcówka_2_cena = 160
    End Sub
    ''' <summary>
    ''' This is the first handler of the other set. It resets only k1 to k20 and writes only the
    ''' końcówka_1 pair, leaving the k2_n borders and the końcówka_2 values as they were.
    ''' </summary>
    Private Sub k1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k1.Click
        ' Clearing all twenty controls before marking k1 keeps at most one control in this set
        ' highlighted. A highlight on any of k9 to k20 is removed here as well.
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
        ' This must follow the reset block, because k1 is in that block too.
        k1.BorderStyle = BorderStyle.Fixed3D
        ' The label and the 25 below are stored together. Choosing another control in this set
        ' later replaces both.
        karnisz.końcówka_1 = "walec"
        karnisz.końcówka_1_cena = 25
    End Sub

    ''' <summary>
    ''' Follows the same steps as k1_Click with the price 50. The control named k2 belongs to this
    ''' set and is a different control from the k2_n controls, so clicking it does not touch the
    ''' second set.
    ''' </summary>
    Private Sub k2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2.Click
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
        ' Only k2 of this set is left marked, and any Fixed3D border in the k2_n set is unchanged.
        k2.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "półkula"
        karnisz.końcówka_1_cena = 50
    End Sub

    ''' <summary>
    ''' No guard here: the selection and the price 60 are applied for every kolor and moduł value.
    ''' </summary>
    Private Sub k3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k3.Click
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
        k3.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "ceramika melon brąz"
        karnisz.końcówka_1_cena = 60
    End Sub

    ''' <summary>
    ''' This is the only handler with two guards, checked in order: karnisz.moduł first, then
    ''' karnisz.kolor.
    ''' </summary>
    Private Sub k4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k4.Click
        ' When moduł equals "techno_proste", this message appears whatever kolor holds, so the
        ' kolor check below is never reached. Chr(10) puts a line feed in the text, so the message
        ' shows on two lines.
        If karnisz.moduł = "techno_proste" Then
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & Chr(10) & "kolor antico ; satyna", MsgBoxStyle.Information)
        Else
            ' This is reached only for other moduł values. In that case "poler" blocks the choice
            ' with a shorter message, and the previous highlight and końcówka_1 values stay
            ' unchanged.
            If karnisz.kolor = "poler" Then
                MsgBox("dostępne kolor antico ; satyna", MsgBoxStyle.Information)
            Else

                ' The reset and highlight run only when both guards pass. A refused click
                ' therefore never clears the current selection.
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
                ' The mark comes after the twenty resets, because k4 is among them.
                k4.BorderStyle = BorderStyle.Fixed3D
                karnisz.końcówka_1 = "art-deco"
                ' This is the same price as k1's 25, so switching between k1 and k4 changes only
                ' the stored name, and końcówka_1_cena stays 25.
                karnisz.końcówka_1_cena = 25
            End If
        End If

    End Sub

    ''' <summary>
    ''' This handler is unconditional and stores 60, the same price as k3, k6, k7 and k8. Switching
    ''' among those five leaves końcówka_1_cena at 60 and changes only końcówka_1.
    ''' </summary>
    Private Sub k5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k5.Click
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
        ' The highlight is placed after the reset, which also removed the border from whichever
        ' control of this set was marked before.
        k5.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "ceramika ul ecru"
        karnisz.końcówka_1_cena = 60
    End Sub

    ''' <summary>
    ''' Same steps as k5_Click, with no guard, a different label and the same price of 60.
    ''' </summary>
    Private Sub k6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k6.Click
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
        ' Only k6 is left marked in this set, and the second set's borders are not touched.
        k6.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "ceramika ul brąz"
        karnisz.końcówka_1_cena = 60
    End Sub

    ''' <summary>
    ''' Same steps as k5_Click and k6_Click, with a price of 60 and no check on kolor or moduł.
    ''' </summary>
    Private Sub k7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k7.Click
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
        ' The mark is set after the reset so that it survives. Setting it before the block would
        ' clear it again, because k7 is in the block.
        k7.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "kula szkło zielone"
        karnisz.końcówka_1_cena = 60
    End Sub

    ''' <summary>
    ''' This is the last handler here, with the same steps and the same price of 60 as k7_Click.
    ''' </summary>
    Private Sub k8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k8.Click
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
        ' Worked trace: after k2 was chosen (50), clicking here clears k2's border, marks k8 and
        ' overwrites końcówka_1_cena with 60.
        k8.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "kula szkło pomarańczowe"
        ' The stored price is replaced, not added to, so after any sequence of clicks in this set
        ' końcówka_1_cena holds only the last accepted choice's price.
        karnisz.końcówka_1_cena = 60
    End Sub

End Class
