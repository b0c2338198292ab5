' Lets the user pick a second end piece from a grid of 33 clickable controls, then pushes both
' end-piece choices into whichever module form is active. Each k2_n click handler may reject the
' choice with a message, based on karnisz.kolor and, for k2_1, karnisz.uchwyt_rodzaj. Otherwise it
' clears the border on all 33 controls, gives the clicked one a Fixed3D border, and stores its
' name and unit price in karnisz.końcówka_2 and karnisz.końcówka_2_cena. Button2 reads those
' shared karnisz values together with karnisz.końcówka_1. It writes the names, a quantity of 2 and
' doubled prices into the form chosen by karnisz.moduł, then closes this form. The k2_n handlers
' can be clicked in any order and any number of times; only the last accepted click before Button2
' decides what is written.
Partial Class końcówka_fi_30_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Confirms the selection. Both end-piece names must be non-empty before anything is written,
    ''' so a half-finished choice never reaches the target form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' karnisz.końcówka_1 is not assigned anywhere in this form, so it must already hold a name
        ' when Button2 is pressed. An empty string stops here with a message, and the form stays
        ' open for another try.
        If karnisz.końcówka_1 = "" Then
            MsgBox("Proszę wybrać rodzaj końcówki", MsgBoxStyle.Information)
        ElseIf karnisz.końcówka_2 = "" Then
            ' karnisz.końcówka_2 is filled only by an accepted k2_n click. Pressing Button2 before
            ' any accepted click therefore lands here, and so does a click that was refused by a
            ' guard.
            MsgBox("Proszę wybrać rodzaj końcówki", MsgBoxStyle.Information)
        Else
            ' The four cases write the same six values and differ only in which form receives
            ' them. A moduł value matching none of the four strings passes through the Select with
            ' no write and no Close, so this form stays open.
            Select Case karnisz.moduł
                ' Case Is = is an exact string comparison, so moduł must match the text including
                ' the accented characters and underscores.
                Case Is = "classic_artdeco_gięte"
                    ' The target form is reached through its Visual Basic default instance, so the
                    ' values land in the instance the program uses under that form's name.
                    classic_artdeco_gięte.końcówka_1_txt.Text = karnisz.końcówka_1
                    ' The quantity is fixed at two for each end piece. The price on the next line
                    ' is the unit price times that same two.
                    classic_artdeco_gięte.końcówka_1_ilość_txt.Text = "2"
                    ' The product is converted to text when assigned to Text. For example, a
                    ' stored końcówka_1_cena of 40 shows as 80.
                    classic_artdeco_gięte.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                    classic_artdeco_gięte.końcówka_2_txt.Text = karnisz.końcówka_2
                    classic_artdeco_gięte.końcówka_2_ilość_txt.Text = "2"
                    ' The second end piece's price comes from the last accepted k2_n click. For
                    ' example, "walec" at 15 shows as 30 and "stożek" at 40 shows as 80.
                    classic_artdeco_gięte.końcówka_2_cena_txt.Text = karnisz.końcówka_2_cena * 2
                    ' Close runs only after all six fields are written, so the receiving form
                    ' already holds the complete pair when this form disappears.
                    Me.Close()

                ' Same six assignments as the previous case, directed at classic_artdeco_proste.
                Case Is = "classic_artdeco_proste"
                    classic_artdeco_proste.końcówka_1_txt.Text = karnisz.końcówka_1
                    classic_artdeco_proste.końcówka_1_ilość_txt.Text = "2"
                    classic_artdeco_proste.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                    classic_artdeco_proste.końcówka_2_txt.Text = karnisz.końcówka_2
                    classic_artdeco_proste.końcówka_2_ilość_txt.Text = "2"
                    classic_artdeco_proste.końcówka_2_cena_txt.Text = karnisz.końcówka_2_cena * 2
                    Me.Close()

                ' Same six assignments, directed at techno_proste.
                Case Is = "techno_proste"
                    techno_proste.końcówka_1_txt.Text = karnisz.końcówka_1
                    techno_proste.końcówka_1_ilość_txt.Text = "2"
                    techno_proste.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                    techno_proste.końcówka_2_txt.Text = karnisz.końcówka_2
                    techno_proste.końcówka_2_ilość_txt.Text = "2"
                    techno_proste.końcówka_2_cena_txt.Text = karnisz.końcówka_2_cena * 2
                    Me.Close()

                ' Same six assignments, directed at techno_gięte; after this case nothing else is
                ' checked.
                Case Is = "techno_gięte"
                    techno_gięte.końcówka_1_txt.Text = karnisz.końcówka_1
                    techno_gięte.końcówka_1_ilość_txt.Text = "2"
                    techno_gięte.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                    techno_gięte.końcówka_2_txt.Text = karnisz.końcówka_2
                    techno_gięte.końcówka_2_ilość_txt.Text = "2"
                    techno_gięte.końcówka_2_cena_txt.Text = karnisz.końcówka_2_cena * 2
                    Me.Close()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' k2_1 is guarded twice before it accepts the click. A refusal changes no border and no
    ''' karnisz value, so whatever was selected before stays selected.
    ''' </summary>
    Private Sub k2_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_1.Click
        ' The kolor test runs first. When kolor is "poler", the message names the colours this
        ' piece is offered in, and uchwyt_rodzaj is not examined at all.
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
        ElseIf karnisz.uchwyt_rodzaj = 4 Then
            MsgBox("dostępne na rurę", MsgBoxStyle.Information)
        Else

            ' All 33 borders are cleared before one is set, including k2_1's own border, so
            ' exactly one control ends up highlighted. Setting Fixed3D first would have it wiped
            ' by this clearing.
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

            ' The highlight is set after clearing and before the karnisz values change, so the
            ' visible selection and the stored selection agree once the handler returns.
            k2_1.BorderStyle = BorderStyle.Fixed3D

            ' Name and price are written together so Button2 always sees a matching pair. The
            ' stored price 15 is what Button2 doubles to 30.
            karnisz.końcówka_2 = "zaślepka"
            karnisz.końcówka_2_cena = "15"
        End If
    End Sub

    ''' <summary>
    ''' k2_2 has no colour or holder guard, so it is accepted in any state and always replaces the
    ''' previous selection.
    ''' </summary>
    Private Sub k2_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_2.Click

        ' The same 33-control clearing as in k2_1 keeps the single-highlight rule for this choice
        ' too.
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

        k2_2.BorderStyle = BorderStyle.Fixed3D

        ' A unit price of 15 becomes 30 in the price box when Button2 copies it.
        karnisz.końcówka_2 = "walec"
        karnisz.końcówka_2_cena = 15
    End Sub

    ''' <summary>
    ''' k2_3 is also unguarded. It is accepted for every kolor and uchwyt_rodzaj value.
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

        ' A unit price of 40 is doubled by Button2 to 80.
        karnisz.końcówka_2 = "półkula"
        karnisz.końcówka_2_cena = 40
    End Sub

    ''' <summary>
    ''' k2_4 is unguarded like k2_2 and k2_3, and it uses the same clear-then-highlight sequence.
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

        ' The trailing space is part of the stored name. Button2 copies it unchanged into
        ' końcówka_2_txt, and so does any string comparison against this value.
        karnisz.końcówka_2 = "kula "
        karnisz.końcówka_2_cena = 40
    End Sub

    ''' <summary>
    ''' k2_5 through k2_8 share one guard: only kolor is checked. Unlike k2_1, they never look at
    ''' uchwyt_rodzaj.
    ''' </summary>
    Private Sub k2_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_5.Click
        ' A refusal here returns before the borders are cleared, so the earlier highlight and the
        ' karnisz values stay as they were.
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
        Else

            ' Clearing starts only after the guard passes, so a refused click never leaves the
            ' grid with no highlighted control.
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

            ' The highlight is set only after the full clearing pass, which keeps exactly one
            ' Fixed3D border.
            k2_5.BorderStyle = BorderStyle.Fixed3D

            ' A price of 40 is doubled by Button2 to 80.
            karnisz.końcówka_2 = "stożek"
            karnisz.końcówka_2_cena = 40
        End If
    End Sub

    ''' <summary>
    ''' k2_6 has the same kolor-only guard as k2_5.
    ''' </summary>
    Private Sub k2_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_6.Click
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

            k2_6.BorderStyle = BorderStyle.Fixed3D

            ' The name and its 40 price are stored as a pair. A later accepted click on any k2_n
            ' overwrites both.
            karnisz.końcówka_2 = "łezka"
            karnisz.końcówka_2_cena = 40
        End If
    End Sub

    ''' <summary>
    ''' k2_7 repeats the kolor-only guard and the clear-then-highlight sequence.
    ''' </summary>
    Private Sub k2_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_7.Click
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

            k2_7.BorderStyle = BorderStyle.Fixed3D

            ' The unit price 40 appears as 80 after Button2.
            karnisz.końcówka_2 = "trapez"
            karnisz.końcówka_2_cena = 40
        End If
    End Sub

    ''' <summary>
    ''' k2_8 is the last handler in this form. It follows the same guard, clearing and storing steps
    ''' as k2_5 to k2_7.
    ''' </summary>
    Private Sub k2_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_8.Click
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

            k2_8.BorderStyle = BorderStyle.Fixed3D

            ' The name contains a space, and it is stored exactly as written, for display by the
            ' target form's końcówka_2_txt.
            karnisz.końcówka_2 = "trapez ozdobny"
            karnisz.końcówka_2_cena = 40
        End If
    End Sub

End Class
