''' <summary>
''' Lets the user pick one end-piece style for each of two ends of a rod, from two rows of seven
''' clickable controls, and passes the choice back to another form. Each handler in the k row writes
''' end 1, and each handler in the k2_ row writes end 2. A click stores a name and a unit price in
''' shared fields of karnisz and marks the clicked control with a 3D border. Two timers read those
''' shared fields back into text boxes as a price for a set of two. Load clears both names, so
''' Button2 goes ahead only after both rows have been clicked again; it then copies the two choices
''' into techno_gięte or techno_proste, picked by karnisz.moduł, and closes.
''' </summary>
Public Class końcówka_techno_fi_12_12

    ' ø 12

    Private Sub k2_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_5.Click
        ' Every control in the second-end row is reset first so that, once the clicked one is
        ' marked below, exactly one control in the row shows as selected. All fourteen handlers
        ' use this clear-then-mark pattern, so a control added to a row must be added to every
        ' reset list for that row.
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None

        k2_5.BorderStyle = BorderStyle.Fixed3D
        ' Name and price are always set together, so the last control clicked in a row decides
        ' both; walec costs 15 per piece, half the 30 of the other plain shapes.
        karnisz.końcówka_2 = "walec"
        karnisz.końcówka_2_cena = 15

    End Sub

    Private Sub k1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k1.Click
        ' Resets only the first-end row; the second-end row keeps its own selection, since the two
        ' ends are chosen independently.
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None

        k1.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "kula"
        ' The price is per piece; the timers and Button2 double it for the pair, so 30 becomes 60.
        karnisz.końcówka_1_cena = 30

    End Sub

    Private Sub k2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None

        k2.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "półkula"
        karnisz.końcówka_1_cena = 30

    End Sub

    Private Sub k3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k3.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None

        k3.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "radiator"
        karnisz.końcówka_1_cena = 30

    End Sub

    Private Sub k5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k5.Click
        ' First-end counterpart of the k2_5 handler: walec at 15, which Button2 passes on as 30
        ' for two pieces.
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None

        k5.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "walec"
        karnisz.końcówka_1_cena = 15

    End Sub

    Private Sub k2_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_1.Click
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None

        k2_1.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "kula"
        karnisz.końcówka_2_cena = 30

    End Sub

    Private Sub k2_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_2.Click
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None

        k2_2.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "półkula"
        karnisz.końcówka_2_cena = 30

    End Sub

    Private Sub k2_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_3.Click
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None

        k2_3.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "radiator"
        karnisz.końcówka_2_cena = 30

    End Sub

    Private Sub k4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k4.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None

        k4.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "trapez"
        karnisz.końcówka_1_cena = 30

    End Sub


    Private Sub k2_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_4.Click
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None

        k2_4.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "trapez"
        karnisz.końcówka_2_cena = 30

    End Sub

    Private Sub końcówka_techno_fi_12_12_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The title bar shows whatever value karnisz.kolor holds when the form loads.
        Me.Text = karnisz.kolor
        rodzaj_końcówki_1_txt.Text = ""
        ' Clearing the names, not the prices, is what forces a fresh pick. Button2 tests only the
        ' names, and any later click rewrites the price together with its name, so a stale price
        ' is neither shown by the timers nor passed on.
        karnisz.końcówka_1 = ""
        rodzaj_końcówki_2_txt.Text = ""
        karnisz.końcówka_2 = ""

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Each GoTo jumps past everything else, so at most one message appears per click and the
        ' end-2 check runs only once end 1 is set; nothing is copied and the form stays open.
        If karnisz.końcówka_1 = "" Then
            MsgBox("Proszę wybrać rodzaj końcówki", MsgBoxStyle.Information)
            GoTo Line1
        End If

        If karnisz.końcówka_2 = "" Then
            MsgBox("Proszę wybrać rodzaj końcówki", MsgBoxStyle.Information)
            GoTo Line1
        End If


        ' Only these two module values are handled; any other value falls through with no message,
        ' and the form stays open with its choices intact.
        Select Case karnisz.moduł
            Case "techno_gięte"
                techno_gięte.końcówka_1_txt.Text = karnisz.końcówka_1
                ' Quantity is fixed at two pieces per end, and the price box gets the doubled unit
                ' price converted to text; kula SWAROVSKI at 120, for example, is written as 240.
                techno_gięte.końcówka_1_ilość_txt.Text = "2"
                techno_gięte.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                techno_gięte.końcówka_2_txt.Text = karnisz.końcówka_2
                techno_gięte.końcówka_2_ilość_txt.Text = "2"
                techno_gięte.końcówka_2_cena_txt.Text = karnisz.końcówka_2_cena * 2
                ' Closing comes only after the target form's boxes are filled, so the values are
                ' already in place when this dialog goes away.
                Me.Close()
            Case "techno_proste"
                techno_proste.końcówka_1_txt.Text = karnisz.końcówka_1
                techno_proste.końcówka_1_ilość_txt.Text = "2"
                techno_proste.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                techno_proste.końcówka_2_txt.Text = karnisz.końcówka_2
                techno_proste.końcówka_2_ilość_txt.Text = "2"
                techno_proste.końcówka_2_cena_txt.Text = karnisz.końcówka_2_cena * 2
                Me.Close()

        End Select
' Target of both validation jumps; reaching it simply ends the handler.
Line1:
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' While end 2 is unset, the box keeps the empty text Load put there instead of being
        ' rewritten on each tick.
        If karnisz.końcówka_2 = "" Then

        Else
            ' The text is rebuilt from the shared fields on every tick, so the box follows the
            ' latest click without the click handlers touching it; półkula at 30 reads "półkula
            ' 60  zł/kpl. 2szt.".
            rodzaj_końcówki_2_txt.Text = karnisz.końcówka_2 & "  " & karnisz.końcówka_2_cena * 2 & "  zł/kpl. 2szt."
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If karnisz.końcówka_1 = "" Then

        Else

            ' Same display rule for end 1, driven by Timer1 rather than Timer2; trapez at 30, for
            ' example, shows 60 for the set.
            rodzaj_końcówki_1_txt.Text = karnisz.końcówka_1 & "  " & karnisz.końcówka_1_cena * 2 & "  zł/kpl. 2szt."

        End If

    End Sub

    Private Sub k7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k7.Click
        ' Resets only the first-end row before marking k7, leaving the end-2 choice untouched.
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None

        k7.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "kula SWAROVSKI"
        ' The crystal variants are the dearest option at 120 per piece, which becomes 240 for the
        ' pair in both the timer text and the target form.
        karnisz.końcówka_1_cena = 120

    End Sub

    Private Sub k6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k6.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None

        ' Like k7, this sets a 120 unit price, so the pair is passed on as 240.
        k6.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "półkula SWAROWSKI"
        karnisz.końcówka_1_cena = 120
    End Sub

    Private Sub k2_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_6.Click
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None

        ' Second-end crystal half-sphere, priced like its first-end counterpart at 120 per piece.
        k2_6.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "półkula SWAROVSKI"
        karnisz.końcówka_2_cena = 120
    End Sub

    Private Sub k2_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_7.Click
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None

        ' Last of the second-end handlers; as in the others, the mark and the shared fields change
        ' together, so the border always matches what Button2 will pass on.
        k2_7.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "kula SWAROVSKI"
        karnisz.końcówka_2_cena = 120
    End Sub

End Class
