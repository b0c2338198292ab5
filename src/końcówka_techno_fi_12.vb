''' <summary>
''' Window for picking one of seven end-cap tiles, k1 to k7, for the karnisz order. Each tile
''' handler records a name and a per-piece price in shared karnisz fields, and the load handler
''' clears the name first. A timer then shows the chosen pair's total, and Button2 copies the choice
''' into the techno_gięte or techno_proste form, chosen by karnisz.moduł. The tiles act as a
''' single-choice group purely through their BorderStyle, with no other selection state kept here.
''' </summary>
Public Class końcówka_techno_fi_12


    ''' <summary>
    ''' Every tile handler follows the same pattern: it flattens all seven borders, then raises only
    ''' the clicked one, so exactly one tile looks selected.
    ''' </summary>
    Private Sub k1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k1.Click
        k1.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.None
        ' This must come after the reset, because k1 is itself in the reset list and would
        ' otherwise be flattened again.
        k1.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        ' The name and price always change together; Button2 and Timer1 read both from karnisz
        ' rather than from the tiles.
        karnisz.końcówka_1 = "trapez"
        karnisz.końcówka_1_cena = 30

    End Sub

    Private Sub k2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2.Click
        k1.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        karnisz.końcówka_1 = "kóla"
        karnisz.końcówka_1_cena = 30

    End Sub

    Private Sub k4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k4.Click
        k1.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        karnisz.końcówka_1 = "półkula"
        karnisz.końcówka_1_cena = 30
    End Sub

    Private Sub k5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k5.Click
        k1.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        karnisz.końcówka_1 = "radiator"
        karnisz.końcówka_1_cena = 30
    End Sub

    ''' <summary>
    ''' Same pattern, but this tile's price is 15, half the 30 used by k1, k2, k4 and k5.
    ''' </summary>
    Private Sub k3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k3.Click
        k1.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        karnisz.końcówka_1 = "walec"
        karnisz.końcówka_1_cena = 15

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The load handler empties the name, so a tile must be clicked in this window before
        ' Button2 will do anything.
        If karnisz.końcówka_1 = "" Then
            MsgBox("Proszę wybrać rodzaj końcówki", vbInformation)
            Exit Sub
        End If

        ' If moduł matches neither case, nothing is copied and the window stays open.
        Select Case karnisz.moduł
            Case "techno_gięte"
                techno_gięte.końcówka_1_txt.Text = karnisz.końcówka_1
                ' Quantity is fixed at two pieces, so the price field gets twice the unit price,
                ' for example 30 becomes 60 and 120 becomes 240.
                techno_gięte.końcówka_1_ilość_txt.Text = "2"
                techno_gięte.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                Me.Close()
            Case "techno_proste"
                techno_proste.końcówka_1_txt.Text = karnisz.końcówka_1
                techno_proste.końcówka_1_ilość_txt.Text = "2"
                techno_proste.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                Me.Close()
        End Select

    End Sub
    ''' <summary>
    ''' The timer polls the shared fields instead of each click updating the label, and the label
    ''' stays blank until a tile is chosen.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If karnisz.końcówka_1 <> "" Then
            ' For k3 this builds "walec  30  zł/kpl. 2szt.", with the unit price 15 doubled to 30.
            rodzaj_końcówki_1_txt.Text = karnisz.końcówka_1 & "  " & karnisz.końcówka_1_cena * 2 & "  zł/kpl. 2szt."
        End If
    End Sub
    ''' <summary>
    ''' The window title comes from karnisz.kolor.
    ''' </summary>
    Private Sub końcówka_techno_fi_12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = karnisz.kolor
        rodzaj_końcówki_1_txt.Text = ""
        ' This clears any choice left from an earlier opening. The price is not reset, but every
        ' tile click sets it together with the name.
        karnisz.końcówka_1 = ""
    End Sub

    ''' <summary>
    ''' The two SWAROVSKI tiles are priced at 120 per piece.
    ''' </summary>
    Private Sub k6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k6.Click
        k1.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        karnisz.końcówka_1 = "półkula SWAROVSKI"
        karnisz.końcówka_1_cena = 120
    End Sub

    Private Sub k7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k7.Click
        k1.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        karnisz.końcówka_1 = "kula SWAROVSKI"
        karnisz.końcówka_1_cena = 120
    End Sub

End Class
