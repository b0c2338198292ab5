' Handles a choice made from a grid of bordered controls, k1 to k33, where clicking k25 to k32
' records a named item with a unit price in the shared karnisz fields końcówka_1 and
' końcówka_1_cena. Each click handler clears the border of all 33 controls and then gives the
' clicked control a 3D border, so the frame shows the last accepted choice. Handlers k27 to k30
' first check karnisz.kolor and, when it is "poler", show a message and change nothing. Timer1 and
' Timer2 poll the shared fields and show each chosen name with its price for two pieces. Button2
' requires both końcówka_1 and końcówka_2 to be set, copies them into the form chosen by
' karnisz.moduł, and then closes this form.
Partial Public Class końcówka_fi_20_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' No colour check here, so this choice is accepted whatever karnisz.kolor holds.
    ''' </summary>
    Private Sub k25_Click(sender As System.Object, e As System.EventArgs) Handles k25.Click
        ' Every border in the grid is reset before the clicked control is framed below. Because
        ' k25 is also reset in this run, the Fixed3D assignment must come after the reset or the
        ' frame would be lost.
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

        'zaznaczenie aktualnego
        k25.BorderStyle = BorderStyle.Fixed3D

        ' The name and price overwrite any earlier choice. Only końcówka_1 is written, so a choice
        ' recorded for końcówka_2 stays as it was.
        karnisz.końcówka_1 = "kula szkło pomarańczowe"
        ' This is the price of one piece. Timer1 and Button2 double it for a set of two, so 50
        ' shows as 100.
        karnisz.końcówka_1_cena = 50

    End Sub

    ''' <summary>
    ''' Works the same way as k25_Click and also has no colour check. Only the stored name differs,
    ''' while the price of 50 is the same.
    ''' </summary>
    Private Sub k26_Click(sender As System.Object, e As System.EventArgs) Handles k26.Click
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

        'zaznaczenie aktualnego
        k26.BorderStyle = BorderStyle.Fixed3D

        ' Button2 copies this string verbatim into the target form, and Timer1 shows it verbatim,
        ' so any change to the text appears in both places.
        karnisz.końcówka_1 = "ul szkło pomarańczowe"
        karnisz.końcówka_1_cena = 50

    End Sub

    ''' <summary>
    ''' The code is guarded by colour: when karnisz.kolor is exactly "poler", the click only shows a
    ''' message. The grid borders and the stored końcówka_1 fields then keep whatever an earlier
    ''' click set.
    ''' </summary>
    Private Sub k27_Click(sender As System.Object, e As System.EventArgs) Handles k27.Click
        ' The = comparison on strings is exact, so a value in different letter case or with extra
        ' spaces does not match and falls through to the selection branch.
        If karnisz.kolor = "poler" Then
            ' The dialog is informational only. The handler then ends without framing k27, so the
            ' user sees that the previous highlight is still in place.
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
        Else

            ' This branch runs only for colours other than "poler". It uses the same
            ' clear-then-frame sequence as the unguarded handlers.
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

            'zaznaczenie aktualnego
            k27.BorderStyle = BorderStyle.Fixed3D

            karnisz.końcówka_1 = "walec SWAROVSKI"
            ' The price of 75 becomes 150 in the doubled figure that Timer1 displays and that
            ' Button2 writes to the target form.
            karnisz.końcówka_1_cena = 75
        End If
    End Sub

    ''' <summary>
    ''' Uses the same "poler" guard and message as k27_Click. A refused click leaves the earlier
    ''' choice and its price in place.
    ''' </summary>
    Private Sub k28_Click(sender As System.Object, e As System.EventArgs) Handles k28.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
        Else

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

            'zaznaczenie aktualnego
            k28.BorderStyle = BorderStyle.Fixed3D

            ' When it is accepted, this choice replaces the name and sets a unit price of 140,
            ' which shows as 280 for two pieces.
            karnisz.końcówka_1 = "prostokąt SWAROVSKI"
            karnisz.końcówka_1_cena = 140
        End If
    End Sub

    ''' <summary>
    ''' Guarded by colour like k27 and k28. On "poler" nothing visible changes apart from the
    ''' dialog.
    ''' </summary>
    Private Sub k29_Click(sender As System.Object, e As System.EventArgs) Handles k29.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
        Else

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

            'zaznaczenie aktualnego
            k29.BorderStyle = BorderStyle.Fixed3D

            ' The price is 140 here as well, so Button2 writes 280 to the target form's
            ' końcówka_1_cena_txt.
            karnisz.końcówka_1 = "trapez SWAROVSKI"
            karnisz.końcówka_1_cena = 140
        End If
    End Sub

    ''' <summary>
    ''' This is the last of the colour-guarded handlers. The handlers after it, k31 and k32, accept
    ''' the click for any karnisz.kolor.
    ''' </summary>
    Private Sub k30_Click(sender As System.Object, e As System.EventArgs) Handles k30.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
        Else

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

            'zaznaczenie aktualnego
            k30.BorderStyle = BorderStyle.Fixed3D

            ' After this runs, Timer1 replaces the label text on its next tick, for example with
            ' the name followed by 280 and the unit text.
            karnisz.końcówka_1 = "radiator SWAROVSKI"
            karnisz.końcówka_1_cena = 140
        End If
    End Sub

    ''' <summary>
    ''' Has no colour check, like k25 and k26, so this choice can be recorded even when
    ''' karnisz.kolor is "poler".
    ''' </summary>
    Private Sub k31_Click(sender As System.Object, e As System.EventArgs) Handles k31.Click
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

        'zaznaczenie aktualnego
        k31.BorderStyle = BorderStyle.Fixed3D

        ' At a unit price of 190, this choice shows as 380 for two pieces.
        karnisz.końcówka_1 = "kula SWAROVSKI"
        karnisz.końcówka_1_cena = 190
    End Sub

    ''' <summary>
    ''' This is the last selection handler. It frames k32 after clearing all 33 borders and stores
    ''' its name with a unit price of 160.
    ''' </summary>
    Private Sub k32_Click(sender As System.Object, e As System.EventArgs) Handles k32.Click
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

        'zaznaczenie aktualnego
        k32.BorderStyle = BorderStyle.Fixed3D

        ' 160 doubled gives 320, which appears in the Timer1 label and in the target form's price
        ' box.
        karnisz.końcówka_1 = "półkula SWAROVSKI"
        karnisz.końcówka_1_cena = 160
    End Sub


    ''' <summary>
    ''' Hands both chosen items to the form for the current karnisz.moduł and closes this form. If
    ''' either choice is empty, the form stays open so the user can finish choosing.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        ' An empty końcówka_1 means none of the selection handlers has accepted a click yet. The
        ' sub exits before any target form is touched.
        If karnisz.końcówka_1 = "" Then
            MsgBox("Proszę wybrać rodzaj końcówki", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The same prompt is shown for an empty końcówka_2, so the message does not say which of
        ' the two choices is missing.
        If karnisz.końcówka_2 = "" Then
            MsgBox("Proszę wybrać rodzaj końcówki", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Matching is by exact string. If karnisz.moduł matches no Case, nothing is copied and
        ' Me.Close is never reached, so the form stays open after the click.
        Select Case karnisz.moduł
            ' Each Case writes six text boxes on the target form: name, quantity "2" and doubled
            ' price, first for końcówka_1 and then for końcówka_2.
            Case "techno_gięte"
                My.Forms.techno_gięte.końcówka_1_txt.Text = karnisz.końcówka_1
                ' The quantity is fixed at "2", which agrees with the price being multiplied by 2
                ' on the next line.
                My.Forms.techno_gięte.końcówka_1_ilość_txt.Text = "2"
                ' The product is a number assigned to a Text property and is converted to text
                ' implicitly. For example, a unit price of 140 is written as "280".
                My.Forms.techno_gięte.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                My.Forms.techno_gięte.końcówka_2_txt.Text = karnisz.końcówka_2
                My.Forms.techno_gięte.końcówka_2_ilość_txt.Text = "2"
                My.Forms.techno_gięte.końcówka_2_cena_txt.Text = karnisz.końcówka_2_cena * 2
                ' The close comes after all six boxes are filled, so the target form holds the
                ' values once this form is gone.
                Me.Close()
            Case "techno_proste"
                My.Forms.techno_proste.końcówka_1_txt.Text = karnisz.końcówka_1
                My.Forms.techno_proste.końcówka_1_ilość_txt.Text = "2"
                My.Forms.techno_proste.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                My.Forms.techno_proste.końcówka_2_txt.Text = karnisz.końcówka_2
                My.Forms.techno_proste.końcówka_2_ilość_txt.Text = "2"
                My.Forms.techno_proste.końcówka_2_cena_txt.Text = karnisz.końcówka_2_cena * 2
                Me.Close()
            Case "classic_artdeco_proste"
                My.Forms.classic_artdeco_proste.końcówka_1_txt.Text = karnisz.końcówka_1
                My.Forms.classic_artdeco_proste.końcówka_1_ilość_txt.Text = "2"
                My.Forms.classic_artdeco_proste.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                My.Forms.classic_artdeco_proste.końcówka_2_txt.Text = karnisz.końcówka_2
                My.Forms.classic_artdeco_proste.końcówka_2_ilość_txt.Text = "2"
                My.Forms.classic_artdeco_proste.końcówka_2_cena_txt.Text = karnisz.końcówka_2_cena * 2
                Me.Close()
            Case "classic_artdeco_gięte"
                My.Forms.classic_artdeco_gięte.końcówka_1_txt.Text = karnisz.końcówka_1
                My.Forms.classic_artdeco_gięte.końcówka_1_ilość_txt.Text = "2"
                My.Forms.classic_artdeco_gięte.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                My.Forms.classic_artdeco_gięte.końcówka_2_txt.Text = karnisz.końcówka_2
                My.Forms.classic_artdeco_gięte.końcówka_2_ilość_txt.Text = "2"
                My.Forms.classic_artdeco_gięte.końcówka_2_cena_txt.Text = karnisz.końcówka_2_cena * 2
                Me.Close()
            ' Writes to the classic_artdeco_gięte form, the same target as the previous Case, so
            ' both moduł values fill the same set of text boxes.
            Case "art_deco_gięte"
                My.Forms.classic_artdeco_gięte.końcówka_1_txt.Text = karnisz.końcówka_1
                My.Forms.classic_artdeco_gięte.końcówka_1_ilość_txt.Text = "2"
                My.Forms.classic_artdeco_gięte.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                My.Forms.classic_artdeco_gięte.końcówka_2_txt.Text = karnisz.końcówka_2
                My.Forms.classic_artdeco_gięte.końcówka_2_ilość_txt.Text = "2"
                My.Forms.classic_artdeco_gięte.końcówka_2_cena_txt.Text = karnisz.końcówka_2_cena * 2
                Me.Close()
        End Select

    End Sub

    ''' <summary>
    ''' On every tick, the label for the second choice is rebuilt from the shared fields. While
    ''' końcówka_2 is empty, the label keeps its existing text.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        If karnisz.końcówka_2 <> "" Then
            ' Builds the text as name, two spaces, doubled price, two spaces and the unit text. A
            ' unit price of 75 gives "… 150  zł/kpl. 2szt.".
            rodzaj_końcówki_2_txt.Text = karnisz.końcówka_2 & "  " & karnisz.końcówka_2_cena * 2 & "  zł/kpl. 2szt."
        End If
    End Sub

    ''' <summary>
    ''' Polls końcówka_1 on each tick instead of being told by the click handlers, so the label
    ''' catches up at the next tick after any click.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        If karnisz.końcówka_1 <> "" Then
            ' The same format as Timer2 is used. After k31 is clicked, for example, the label
            ' reads "kula SWAROVSKI  380  zł/kpl. 2szt.".
            rodzaj_końcówki_1_txt.Text = karnisz.końcówka_1 & "  " & karnisz.końcówka_1_cena * 2 & "  zł/kpl. 2szt."
        End If
    End Sub

End Class
