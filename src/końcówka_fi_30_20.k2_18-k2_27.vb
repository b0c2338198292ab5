' Handles clicks on the controls k2_18 to k2_27 so that they behave as a single-choice picker.
' Each handler clears the border of every control from k2_1 to k2_33, then gives only the clicked
' control a Fixed3D border. It then writes a description string and a price into końcówka_2 and
' końcówka_2_cena on the shared object wycena_łuku.karnisz, overwriting any earlier choice. Most
' choices cost 50. k2_27 costs 75 and is accepted only when karnisz.kolor is not "poler";
' otherwise it shows a message and changes nothing.
Partial Public Class końcówka_fi_30_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking k2_18 makes it the only highlighted control and records "ceramika melon ecru" at
    ''' price 50, replacing whatever an earlier click stored. Clicking it again writes the same
    ''' values again, so repeated clicks are harmless.
    ''' </summary>
    Private Sub k2_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_18.Click
        ' Clears the border of all 33 controls, including the one just clicked. Nothing remembers
        ' which control was highlighted before, so the whole list has to be reset to be sure the
        ' old mark is gone. A control added to the picker must also be added to this block in
        ' every handler, or it could stay highlighted next to the new choice.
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
        ' This must come after the reset block, because that block also clears k2_18. Placed
        ' earlier, the new highlight would be erased at once and no control would appear selected.
        k2_18.BorderStyle = BorderStyle.Fixed3D

        ' The description and the price are set together, one after the other, so the stored pair
        ' always belongs to the same choice. Changing one of these two lines without the other
        ' would leave the price out of step with the description.
        wycena_łuku.karnisz.końcówka_2 = "ceramika melon ecru"
        wycena_łuku.karnisz.końcówka_2_cena = 50

    End Sub


    ''' <summary>
    ''' Same clear-then-mark pattern, recording "ceramika melon brąz" at 50. Worked example: with
    ''' k2_18 highlighted, clicking k2_19 clears both k2_18 and k2_19 in the reset. It then marks
    ''' k2_19, which leaves exactly one Fixed3D border and końcówka_2 set to "ceramika melon brąz".
    ''' </summary>
    Private Sub k2_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_19.Click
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
        ' The clicked control is the only one left with a non-None border when the handler ends.
        k2_19.BorderStyle = BorderStyle.Fixed3D

        wycena_łuku.karnisz.końcówka_2 = "ceramika melon brąz"
        wycena_łuku.karnisz.końcówka_2_cena = 50

    End Sub


    ''' <summary>
    ''' Records "ceramika melon czerwień" at 50. Every handler clears all borders first, so the
    ''' order of earlier clicks does not matter; only the last accepted click decides the highlight
    ''' and the stored values.
    ''' </summary>
    Private Sub k2_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_20.Click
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
        ' Marking after the reset is what keeps exactly one control highlighted.
        k2_20.BorderStyle = BorderStyle.Fixed3D

        wycena_łuku.karnisz.końcówka_2 = "ceramika melon czerwień"
        wycena_łuku.karnisz.końcówka_2_cena = 50

    End Sub


    ''' <summary>
    ''' Records "kula szkło mrożone" at 50. Unlike the k2_27 handler, this one does not read
    ''' karnisz.kolor, so the choice is accepted whatever that value holds.
    ''' </summary>
    Private Sub k2_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_21.Click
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
        k2_21.BorderStyle = BorderStyle.Fixed3D

        wycena_łuku.karnisz.końcówka_2 = "kula szkło mrożone"
        wycena_łuku.karnisz.końcówka_2_cena = 50

    End Sub


    ''' <summary>
    ''' Records "ceramika ul ecru" at 50 with the same steps. If an earlier choice had price 75, the
    ''' price drops back to 50 here, because both fields are overwritten.
    ''' </summary>
    Private Sub k2_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_22.Click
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
        ' The clicked control is marked only after its own border has been cleared in the reset
        ' above.
        k2_22.BorderStyle = BorderStyle.Fixed3D

        wycena_łuku.karnisz.końcówka_2 = "ceramika ul ecru"
        wycena_łuku.karnisz.końcówka_2_cena = 50

    End Sub


    ''' <summary>
    ''' Records "ceramika ul brąz" at 50. There is no check of any other field, so this selection
    ''' always succeeds.
    ''' </summary>
    Private Sub k2_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_23.Click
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
        ' The clicked control is the one marked, as in the other handlers.
        k2_23.BorderStyle = BorderStyle.Fixed3D

        wycena_łuku.karnisz.końcówka_2 = "ceramika ul brąz"
        wycena_łuku.karnisz.końcówka_2_cena = 50

    End Sub


    ''' <summary>
    ''' Records "ul szkło zieleń" at 50, following the same clear-then-mark order.
    ''' </summary>
    Private Sub k2_24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_24.Click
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
        k2_24.BorderStyle = BorderStyle.Fixed3D

        wycena_łuku.karnisz.końcówka_2 = "ul szkło zieleń"
        wycena_łuku.karnisz.końcówka_2_cena = 50

    End Sub


    ''' <summary>
    ''' Records "kula szkło czerwień" at 50. For example, clicking k2_25 after k2_27 replaces the 75
    ''' price with 50 and moves the highlight from k2_27 to k2_25.
    ''' </summary>
    Private Sub k2_25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_25.Click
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
        k2_25.BorderStyle = BorderStyle.Fixed3D

        wycena_łuku.karnisz.końcówka_2 = "kula szkło czerwień"
        wycena_łuku.karnisz.końcówka_2_cena = 50

    End Sub


    ''' <summary>
    ''' Records "ul szkło czerwień" at 50, the last of the choices here with a fixed, unconditional
    ''' price.
    ''' </summary>
    Private Sub k2_26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_26.Click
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
        ' Done after the reset so the highlight on k2_26 survives.
        k2_26.BorderStyle = BorderStyle.Fixed3D

        wycena_łuku.karnisz.końcówka_2 = "ul szkło czerwień"
        wycena_łuku.karnisz.końcówka_2_cena = 50

    End Sub


    ''' <summary>
    ''' The only handler here with a precondition. When karnisz.kolor equals "poler", it refuses the
    ''' choice, shows an information box and returns. The previously highlighted control keeps its
    ''' border, and końcówka_2 and końcówka_2_cena keep their earlier values. The check runs only at
    ''' click time: if kolor later becomes "poler" while k2_27 is already chosen, nothing here
    ''' undoes that choice.
    ''' </summary>
    Private Sub k2_27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_27.Click
        ' This is a string comparison against "poler". Any other value, including Nothing (which
        ' the VB = operator treats as an empty string), goes to the selection branch.
        If wycena_łuku.karnisz.kolor = "poler" Then
            ' The message only informs the user about the kolor values this choice is offered
            ' with. No border or stored field is touched on this path.
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)

        Else


            ' The reset sits inside the Else branch so that a refused click does not clear the
            ' current highlight. Moving it above the If would leave no control marked after a
            ' refusal.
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
            ' Marks k2_27 after the reset, as in the other handlers.
            k2_27.BorderStyle = BorderStyle.Fixed3D

            ' Worked example: when kolor is not "poler", clicking k2_27 stores its description and
            ' 75, the only price here above the 50 used by k2_18 to k2_26. When kolor is "poler",
            ' the same click leaves an earlier choice, such as k2_26 at 50, in place.
            wycena_łuku.karnisz.końcówka_2 = "walec SWAROVSKI"
            wycena_łuku.karnisz.końcówka_2_cena = 75
        End If

    End Sub


End Class
