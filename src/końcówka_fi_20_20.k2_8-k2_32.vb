Imports wycena_łuku.wyceniacz
Partial Public Class końcówka_fi_20_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handlers k2_8 to k2_12 share one rule: a style is refused only when karnisz.kolor is
    ''' "poler". Any other colour, collection or bracket type is accepted.
    ''' </summary>
    Private Sub k2_8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_8.Click

        ' A refused click changes nothing. The earlier highlight, karnisz.końcówka_2 and
        ' karnisz.końcówka_2_cena all keep their old values.
        If karnisz.kolor = "poler" Then

            ' Information shows an information icon. The box is modal, so the handler ends only after
            ' the user closes it.
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)

        Else

            ' Every one of the 33 boxes is cleared, not only the one chosen before, because the
            ' form keeps no record of which box is highlighted. A new picture box has to be added
            ' to this list in every handler, or two boxes can stay highlighted at once.
            k2_1.BorderStyle = BorderStyle.None
            ' The reset also clears k2_1 to k2_7, which sit outside the k2_8 to k2_32 range
            ' handled below. A box from that group that was highlighted earlier loses its border
            ' as soon as any style in this file is accepted.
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
            ' The order of the 33 assignments does not matter, because every box ends as None
            ' before the single highlight is set. Only the position of the Fixed3D line after the
            ' whole block matters.
            k2_33.BorderStyle = BorderStyle.None

            ' This must come after the reset block, because that block also clears k2_8 itself.
            ' Placed before it, the highlight would be wiped at once and no box would show as
            ' chosen.
            k2_8.BorderStyle = BorderStyle.Fixed3D

            ' Name and price are always set together, in the same branch, so they describe the
            ' same style. Every style here costs 40 except the two "średnia" styles, which cost
            ' 15.
            karnisz.końcówka_2 = "trapez ozdobny"
            ' The price is overwritten, not added to. For example, if k2_31 (190) was chosen and
            ' then k2_8 is accepted, końcówka_2_cena becomes 40, not 230. Only the most recent
            ' accepted choice is kept.
            karnisz.końcówka_2_cena = 40

        End If


    End Sub
    ''' <summary>
    ''' This differs from k2_8 only in which box it highlights and which name it records. Clicking
    ''' k2_9 after k2_8 moves the border and changes końcówka_2 from "trapez ozdobny" to
    ''' "prostokąt", while końcówka_2_cena stays at 40.
    ''' </summary>
    Private Sub k2_9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_9.Click

        ' Same rule as k2_8: refused only when the colour is "poler", price 40.
        If karnisz.kolor = "poler" Then

            ' The message text matches the one in k2_8. It lists colours other than poler, and the
            ' handler returns with karnisz untouched once the box is closed.
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)

        Else

            ' This point is reached only when karnisz.kolor is not "poler". A refused click
            ' therefore never clears the highlight of whichever box was chosen before.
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


            ' This must follow the reset block above, which clears k2_9 too.
            k2_9.BorderStyle = BorderStyle.Fixed3D

            ' Each accepted click overwrites końcówka_2. karnisz holds only the latest second-cap
            ' choice, and earlier choices are not kept anywhere in this handler.
            karnisz.końcówka_2 = "prostokąt"
            ' The price is the same as k2_8, so switching between these two styles changes only
            ' the recorded name.
            karnisz.końcówka_2_cena = 40

        End If


    End Sub
    ''' <summary>
    ''' This uses the same single colour test as k2_8 and k2_9 and records the name "trójkąt".
    ''' Collection and bracket type have no effect here.
    ''' </summary>
    Private Sub k2_10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_10.Click

        ' Same rule as k2_8: refused only when the colour is "poler", price 40.
        If karnisz.kolor = "poler" Then

            ' The same box text appears in each handler from k2_8 to k2_12 and in k2_27 to k2_30.
            ' Changing the wording means editing each copy.
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)

        Else

            ' The reset runs only on the accepted branch. If kolor is "poler", the block is
            ' skipped and the previous box keeps its Fixed3D border.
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

            ' This must follow the reset block above, which clears k2_10 too.
            k2_10.BorderStyle = BorderStyle.Fixed3D

            ' The name and price sit inside the Else branch together. A refused click changes
            ' neither, so they can never go out of step with each other.
            karnisz.końcówka_2 = "trójkąt"
            ' The price is 40, as for the other styles gated only by colour in k2_8 to k2_12.
            karnisz.końcówka_2_cena = 40


        End If


    End Sub
    ''' <summary>
    ''' The gate is identical to k2_8's, so the same karnisz.kolor value decides the outcome for all
    ''' five handlers k2_8 to k2_12. For example, with kolor "antico" all five accept; with "poler"
    ''' all five refuse.
    ''' </summary>
    Private Sub k2_11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_11.Click

        ' Same rule as k2_8: refused only when the colour is "poler", price 40.
        If karnisz.kolor = "poler" Then

            ' This is reached only when kolor equals "poler". Any other value, including one never
            ' set by the user, falls to the Else branch.
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)

        Else

            ' Clearing every box rather than tracking the previous one keeps the rule simple:
            ' after this block and the next assignment, exactly one box of k2_1 to k2_33 has a
            ' border.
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

            ' This must follow the reset block above, which clears k2_11 too.
            k2_11.BorderStyle = BorderStyle.Fixed3D

            ' The recorded name "romb" is the only trace of which box was chosen. The highlight
            ' itself is not read back anywhere in this file.
            karnisz.końcówka_2 = "romb"
            ' Price 40. Re-clicking the same box is harmless: it clears and re-highlights k2_11
            ' and writes the same two values again.
            karnisz.końcówka_2_cena = 40


        End If

    End Sub
    ''' <summary>
    ''' This is the last of the five colour-only handlers. It records "radiator" at 40, while the
    ''' similarly named k2_30 style costs 140 under the same colour gate.
    ''' </summary>
    Private Sub k2_12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_12.Click

        ' Same rule as k2_8: refused only when the colour is "poler", price 40.
        If karnisz.kolor = "poler" Then

            ' As in the other colour-gated handlers, the box is shown and nothing else happens.
            ' The user must change the colour before this style can be taken.
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)

        Else

            ' This is reached only with a colour other than "poler". Collection and bracket type
            ' do not stop the reset here.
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

            ' This must follow the reset block above, which clears k2_12 too.
            k2_12.BorderStyle = BorderStyle.Fixed3D

            ' Choosing k2_12 after k2_30 changes the name from "radiator SWAROVSKI" to "radiator"
            ' and lowers the price from 140 to 40.
            karnisz.końcówka_2 = "radiator"
            ' Price 40 closes the run of identically priced, colour-gated styles that begins at
            ' k2_8.
            karnisz.końcówka_2_cena = 40


        End If


    End Sub
    ''' <summary>
    ''' This style is gated only by the collection. Colour and bracket type are not checked here,
    ''' whatever the message text lists.
    ''' </summary>
    Private Sub k2_13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_13.Click

        ' Only the exact text "techno_proste" is refused. Any other value, including an empty one,
        ' accepts the style.
        If karnisz.moduł = "techno_proste" Then

            ' The message is only informational. Closing it leaves the current selection as it
            ' was.
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & ControlChars.Lf & "kolor poler antico ; satyna", MsgBoxStyle.Information)


        Else
            ' Because only moduł is tested, this reset runs even when kolor is "poler". For
            ' example, with moduł "classic" and kolor "poler", the style is accepted.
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

            ' This must follow the reset block above, which clears k2_13 too.
            k2_13.BorderStyle = BorderStyle.Fixed3D

            ' "ozdobna talia" is recorded only in this branch, so a techno_proste collection never
            ' leaves this name in karnisz through this handler.
            karnisz.końcówka_2 = "ozdobna talia"
            ' The price matches the colour-gated styles, so choosing this style after one of them
            ' changes only the name.
            karnisz.końcówka_2_cena = 40


        End If


    End Sub
    ''' <summary>
    ''' Two tests run in order: the collection first, then the bracket type. The colour is not
    ''' checked for this style.
    ''' </summary>
    Private Sub k2_14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_14.Click

        ' The collection test comes first. With moduł "techno_proste" and uchwyt_rodzaj 4, only
        ' this first message is shown, because ElseIf stops at the first true condition.
        If karnisz.moduł = "techno_proste" Then

            ' The box breaks into two lines at ControlChars.Lf. The first line names the
            ' collections and the second names the colours.
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & ControlChars.Lf & "kolor antico ; satyna", MsgBoxStyle.Information)

        ElseIf karnisz.uchwyt_rodzaj = 5 Or karnisz.uchwyt_rodzaj = 4 Then

            ' This runs only when moduł passed the first test and uchwyt_rodzaj is 4 or 5. Or
            ' evaluates both comparisons, which is harmless for these plain equality tests. For
            ' example, 3 passes and 5 is refused.
            MsgBox("dostępne na rurę", MsgBoxStyle.Information)

        Else

            ' This is reached only when both tests pass. kolor is not checked, so "poler" reaches
            ' here as well.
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

            ' This must follow the reset block above, which clears k2_14 too.
            k2_14.BorderStyle = BorderStyle.Fixed3D

            ' This name goes with the lower price set next. Both fields change in the same branch,
            ' so they always describe this one style.
            karnisz.końcówka_2 = "średnia ozdobna"
            ' This is one of the two 15-priced styles. Choosing it after a 40-priced style lowers
            ' the recorded price from 40 to 15.
            karnisz.końcówka_2_cena = 15

        End If


    End Sub
    ''' <summary>
    ''' This style needs both a collection other than techno_proste and a colour other than "poler".
    ''' The bracket type is not checked.
    ''' </summary>
    Private Sub k2_15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_15.Click

        ' The collection is tested before the colour. With moduł "techno_proste" and kolor
        ' "poler", only the collection message appears; after the collection changes, the colour
        ' message can follow on the next click.
        If karnisz.moduł = "techno_proste" Then

            ' The text matches the collection message in k2_14 and k2_16, and the box closes with
            ' nothing changed.
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & ControlChars.Lf & "kolor antico ; satyna", MsgBoxStyle.Information)

        ElseIf karnisz.kolor = "poler" Then

            ' This runs only once the collection is acceptable. The text omits inox from its
            ' colour list, unlike the colour-only handlers.
            MsgBox("dostępne kolor antico ; satyna", MsgBoxStyle.Information)

        Else

            ' Both tests must fail before this reset runs. uchwyt_rodzaj is not read, so bracket
            ' types 4 and 5 are accepted here.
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

            ' This must follow the reset block above, which clears k2_15 too.
            k2_15.BorderStyle = BorderStyle.Fixed3D

            ' This name is recorded only when collection and colour both passed, so karnisz never
            ' holds it alongside moduł "techno_proste" through this handler.
            karnisz.końcówka_2 = "talia art-deco"
            ' The price is 40, the same as the colour-gated styles, even though this style has two
            ' gates.
            karnisz.końcówka_2_cena = 40
        End If

    End Sub
    ''' <summary>
    ''' This has the same gates as k2_14, in the same order: collection first, then bracket types 4
    ''' and 5.
    ''' </summary>
    Private Sub k2_16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_16.Click

        ' The order matches k2_14. For example, techno_proste with uchwyt_rodzaj 5 shows only the
        ' collection message, and a non-techno collection with 5 shows only the tube message.
        If karnisz.moduł = "techno_proste" Then

            ' This message is identical to the one in k2_14 and k2_15.
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & ControlChars.Lf & "kolor antico ; satyna", MsgBoxStyle.Information)

        ElseIf karnisz.uchwyt_rodzaj = 5 Or karnisz.uchwyt_rodzaj = 4 Then

            ' This is reached only when moduł is not "techno_proste". Or accepts either 4 or 5 as
            ' a refusal value.
            MsgBox("dostępne na rurę", MsgBoxStyle.Information)

        Else

            ' This is reached with any colour, including "poler", because this handler never tests
            ' kolor.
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

            ' This must follow the reset block above, which clears k2_16 too.
            k2_16.BorderStyle = BorderStyle.Fixed3D

            ' Choosing this after "średnia ozdobna" changes only the name, because both record a
            ' price of 15.
            karnisz.końcówka_2 = "średnia gładka"
            ' This is the other 15-priced style, with the same bracket gate as "średnia ozdobna"
            ' in k2_14.
            karnisz.końcówka_2_cena = 15


        End If

    End Sub

    ''' <summary>
    ''' Second rod, k2_17 to k2_32: the caps, prices and refusals of k17 to k32, except that the
    ''' tube-only refusal follows this rod as in k2_1 and k2_14 (uchwyt_rodzaj 4 or 5).
    ''' </summary>
    Private Sub k2_17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_17.Click
        ' Unlike k2_14 and k2_16, the bracket type is tested before the collection here. With
        ' uchwyt_rodzaj 4 and moduł "techno_proste", the user sees the tube message first, not the
        ' collection one.
        If karnisz.uchwyt_rodzaj = 4 Or karnisz.uchwyt_rodzaj = 5 Then
            ' The message is shown and the next line leaves the handler, so no later test runs on
            ' this click.
            MsgBox("dostępne na rurę", MsgBoxStyle.Information)
            ' Exit Sub replaces the Else structure used in k2_8 to k2_16. Any line added after End
            ' If runs only when all three tests pass.
            Exit Sub
        ElseIf karnisz.moduł = "techno_proste" Then
            ' vbLf is the same line-feed character as ControlChars.Lf elsewhere, so this box
            ' breaks into two lines like the collection messages above.
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & "kolor antico ; satyna", MsgBoxStyle.Information)
            ' Leaving here means a techno_proste collection never reaches the colour test. For
            ' example, techno_proste with "poler" reports only the collection.
            Exit Sub
        ElseIf karnisz.kolor = "poler" Then
            ' This is the third and last gate. It is reached only with bracket type other than 4
            ' or 5 and a collection other than techno_proste.
            MsgBox("dostępne kolor antico ; satyna", MsgBoxStyle.Information)
            ' This is the last early return. Falling past it means all three gates passed.
            Exit Sub
        End If
        ' The reset runs only after every early return was skipped. Three separate conditions must
        ' all fail for the border to move.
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
        ' The highlight is set after the full reset, which also cleared k2_17. Reversing the order
        ' would leave no box highlighted.
        k2_17.BorderStyle = BorderStyle.Fixed3D
        ' Any name is recorded only after all three gates passed, so "art-deco" never sits in
        ' karnisz with bracket type 4 or 5 through this handler.
        karnisz.końcówka_2 = "art-deco"
        ' This is a third style priced at 15, after the two "średnia" ones. A price of 15 alone
        ' therefore does not show which style was taken; końcówka_2 does.
        karnisz.końcówka_2_cena = 15
    End Sub

    ''' <summary>
    ''' There is no gate at all. Every click clears all boxes, highlights k2_18 and records the name
    ''' and price, whatever kolor, moduł or uchwyt_rodzaj hold.
    ''' </summary>
    Private Sub k2_18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_18.Click
        ' This runs unconditionally, so even with kolor "poler" or moduł "techno_proste" the
        ' earlier highlight is cleared on the click.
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
        ' This follows the reset for the same reason as in the gated handlers: the block above
        ' also cleared k2_18.
        k2_18.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "ceramika melon ecru"
        ' The ceramic and glass styles k2_18 to k2_26 all record 50. Moving from one to another
        ' changes only the name.
        karnisz.końcówka_2_cena = 50
    End Sub

    ''' <summary>
    ''' This is ungated like k2_18. It records "ceramika melon brąz" on every click.
    ''' </summary>
    Private Sub k2_19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_19.Click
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
        k2_19.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "ceramika melon brąz"
        ' Price 50. Switching here from k2_17 (15) raises końcówka_2_cena by 35.
        karnisz.końcówka_2_cena = 50
    End Sub

    ''' <summary>
    ''' This is ungated, and the click always succeeds.
    ''' </summary>
    Private Sub k2_20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_20.Click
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
        k2_20.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "ceramika melon czerwień"
        ' Price 50, the same as the rest of the ungated ceramic and glass group.
        karnisz.końcówka_2_cena = 50
    End Sub

    ''' <summary>
    ''' This is ungated. The same cap shape in orange glass is recorded by k2_25, also at 50.
    ''' </summary>
    Private Sub k2_21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_21.Click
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
        karnisz.końcówka_2 = "kula szkło mrożone"
        ' Price 50, so choosing this after k2_25 changes only the recorded colour in the name.
        karnisz.końcówka_2_cena = 50
    End Sub

    ''' <summary>
    ''' This is ungated. The "ul" shapes in this file are k2_22, k2_23, k2_24 and k2_26, and each
    ''' records 50.
    ''' </summary>
    Private Sub k2_22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_22.Click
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
        k2_22.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "ceramika ul ecru"
        ' Price 50. Re-clicking the same box rewrites identical values and leaves the highlight in
        ' place.
        karnisz.końcówka_2_cena = 50
    End Sub

    ''' <summary>
    ''' This is ungated. It records the brown variant of the shape recorded by k2_22.
    ''' </summary>
    Private Sub k2_23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_23.Click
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
        k2_23.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "ceramika ul brąz"
        ' Price 50. Moving here from k2_22 changes the name only.
        karnisz.końcówka_2_cena = 50
    End Sub

    ''' <summary>
    ''' This is ungated, and no colour, collection or bracket test precedes the reset.
    ''' </summary>
    Private Sub k2_24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_24.Click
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
        karnisz.końcówka_2 = "ul szkło zielone"
        ' Price 50. Moving here from k2_27 (75) lowers the price by 25.
        karnisz.końcówka_2_cena = 50
    End Sub

    ''' <summary>
    ''' This is ungated. It shares its cap shape with k2_21, and only the glass colour in the name
    ''' differs.
    ''' </summary>
    Private Sub k2_25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_25.Click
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
        karnisz.końcówka_2 = "kula szkło pomarańczowe"
        ' Price 50, unchanged from k2_21.
        karnisz.końcówka_2_cena = 50
    End Sub

    ''' <summary>
    ''' This is the last of the ungated 50-priced group that starts at k2_18.
    ''' </summary>
    Private Sub k2_26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_26.Click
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
        k2_26.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "ul szkło pomarańczowe"
        ' Price 50. Moving here from k2_28 (140) lowers końcówka_2_cena by 90.
        karnisz.końcówka_2_cena = 50
    End Sub

    ''' <summary>
    ''' From here to k2_30 the colour gate of k2_8 returns, written with Exit Sub instead of Else.
    ''' The behaviour is the same: "poler" refuses and every other colour accepts.
    ''' </summary>
    Private Sub k2_27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_27.Click
        ' Collection and bracket type are not tested, so a techno_proste collection with bracket
        ' type 4 is accepted if the colour is not "poler".
        If karnisz.kolor = "poler" Then
            ' The text matches the colour message in k2_8 to k2_12.
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            ' Leaving before the reset keeps the previous highlight, name and price exactly as
            ' they were.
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
        ' This is reached only with a colour other than "poler". It must follow the reset, which
        ' also cleared k2_27.
        k2_27.BorderStyle = BorderStyle.Fixed3D
        ' The name is stored exactly as written, including the upper-case part. Any code comparing
        ' names would have to match this text.
        karnisz.końcówka_2 = "walec SWAROVSKI"
        ' Price 75, the lowest of the styles whose names end in "SWAROVSKI" in this file.
        karnisz.końcówka_2_cena = 75
    End Sub

    ''' <summary>
    ''' This has the same colour-only gate as k2_27, with Exit Sub on refusal.
    ''' </summary>
    Private Sub k2_28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_28.Click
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
        k2_28.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "prostokąt SWAROVSKI"
        ' Price 140, shared with k2_29 and k2_30. Moving among these three changes only the name.
        karnisz.końcówka_2_cena = 140
    End Sub

    ''' <summary>
    ''' This has the same colour-only gate as k2_27 and k2_28.
    ''' </summary>
    Private Sub k2_29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_29.Click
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
        k2_29.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "trapez SWAROVSKI"
        ' Price 140. Compared with "trapez ozdobny" in k2_8 at 40, this choice adds 100 to the
        ' recorded price.
        karnisz.końcówka_2_cena = 140
    End Sub

    ''' <summary>
    ''' This is the last colour-gated handler. After it, k2_31 and k2_32 have no gate.
    ''' </summary>
    Private Sub k2_30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_30.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            ' Returning here leaves karnisz.końcówka_2 and końcówka_2_cena holding whatever an
            ' earlier accepted click wrote.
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
        k2_30.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "radiator SWAROVSKI"
        ' Price 140, compared with 40 for "radiator" in k2_12 under the same colour gate.
        karnisz.końcówka_2_cena = 140
    End Sub

    ''' <summary>
    ''' This is ungated, unlike k2_27 to k2_30. It is accepted even when kolor is "poler".
    ''' </summary>
    Private Sub k2_31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_31.Click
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
        ' The highlight comes after the reset, which also cleared k2_31.
        k2_31.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "kula SWAROVSKI"
        ' 190 is the highest price recorded in this file. For example, moving here from k2_32
        ' (160) raises końcówka_2_cena by 30.
        karnisz.końcówka_2_cena = 190
    End Sub

    ''' <summary>
    ''' This is ungated, like k2_31, so every click clears all boxes and records this style.
    ''' </summary>
    Private Sub k2_32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_32.Click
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
        k2_32.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "półkula SWAROVSKI"
        ' Price 160. Moving here from k2_31 (190) lowers końcówka_2_cena by 30, and the name
        ' changes from "kula SWAROVSKI" to "półkula SWAROVSKI".
        karnisz.końcówka_2_cena = 160
    End Sub


End Class
