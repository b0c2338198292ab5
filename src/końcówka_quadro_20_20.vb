''' <summary>
''' Lets the user pick one end piece for each of two rows of nine clickable controls, then hands the
''' choice to another form. Each click handler clears the borders in its row, raises the clicked
''' control with a Fixed3D border, and writes a name and a per-piece price into shared fields on
''' karnisz: k1 to k9 fill końcówka_1, and k2_1 to k2_9 fill końcówka_2. Two timers read those
''' shared fields back into the two summary labels, showing the price for a set of two. Load clears
''' both names, so Button2 will not pass its checks until a fresh click has been made in each row.
''' Button2 then copies both choices into the Quadro_proste form and closes this one.
''' </summary>
Public Class końcówka_quadro_20_20
    ''' <summary>
    ''' Clearing all nine borders before raising the clicked one keeps at most one control in the
    ''' second row highlighted. The name and price go into shared fields, not into this form, so the
    ''' timer and Button2 pick them up later.
    ''' </summary>
    Private Sub k2_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_1.Click
        'seria 2
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        'seria 1
        k2_1.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_2 = "zaślepka"
        ' Prices are stored per single piece and doubled wherever they are shown or copied, so 35
        ' here appears as 70.
        karnisz.końcówka_2_cena = 35
    End Sub

    ''' <summary>
    ''' Confirms the selection: both rows must have a name, and the target form is chosen by the
    ''' shared karnisz.moduł value.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Both checks show the same message, and Exit Sub leaves the form open with nothing
        ' written to the target form. An empty name is the state Load sets, so the user must click
        ' in each row after opening.
        If karnisz.końcówka_1 = "" Then
            MsgBox("Proszę wybrać rodzaj końcówki", vbInformation)
            Exit Sub
        End If
        If karnisz.końcówka_2 = "" Then
            MsgBox("Proszę wybrać rodzaj końcówki", vbInformation)
            Exit Sub
        End If

        ' Only "Quadro_proste" has a case here. For any other value of karnisz.moduł nothing is
        ' copied and the form stays open, because Close is called only inside the case.
        Select Case karnisz.moduł

            Case "Quadro_proste"
                Quadro_proste.końcówka_1_txt.Text = karnisz.końcówka_1
                ' The quantity is fixed at two pieces per end, matching the doubled price on the
                ' next line.
                Quadro_proste.końcówka_1_ilość_txt.Text = "2"
                ' The per-piece price is doubled and converted implicitly to text. For example, a
                ' "kwadrat" at 70 becomes "140", and a SWAROVSKI piece at 190 becomes "380".
                Quadro_proste.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                Quadro_proste.końcówka_2_txt.Text = karnisz.końcówka_2
                Quadro_proste.końcówka_2_ilość_txt.Text = "2"
                Quadro_proste.końcówka_2_cena_txt.Text = karnisz.końcówka_2_cena * 2
                ' Close is called after all six fields are written, so the target form already
                ' holds both ends when this form goes away.
                Close()
        End Select

    End Sub

    ''' <summary>
    ''' First row handler. It writes końcówka_1, while the k2_ handlers write końcówka_2, so the two
    ''' rows choose independently of each other.
    ''' </summary>
    Private Sub k1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k1.Click
        'seria 2
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        'seria 1
        k1.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_1 = "zaślepka"
        ' 35 per piece gives the label text "zaślepka  70  zł/kpl. 2szt." on the next Timer1 tick.
        karnisz.końcówka_1_cena = 35
    End Sub

    ''' <summary>
    ''' Same pattern as k1: reset the row, raise this control, and store its name and price. The
    ''' first three controls in the row share the 35 price tier.
    ''' </summary>
    Private Sub k2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2.Click
        'seria 2
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        'seria 1
        k2.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_1 = "płaska"
        karnisz.końcówka_1_cena = 35
    End Sub

    Private Sub k3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k3.Click
        'seria 2
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        'seria 1
        k3.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_1 = "kostka"
        ' "kostka" at 35 shows as 70 for the pair and is copied as 70 by Button2.
        karnisz.końcówka_1_cena = 35
    End Sub

    ''' <summary>
    ''' k4 to k7 form the 70-per-piece tier.
    ''' </summary>
    Private Sub k4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k4.Click
        'seria 2
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        'seria 1
        k4.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_1 = "kwadrat nakładany"
        ' 70 per piece gives 140 for the set of two.
        karnisz.końcówka_1_cena = 70
    End Sub

    Private Sub k5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k5.Click
        'seria 2
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        'seria 1
        k5.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_1 = "kwadrat"
        ' This price matches k4 even though the name differs. Only the name text tells the two
        ' choices apart downstream.
        karnisz.końcówka_1_cena = 70
    End Sub

    Private Sub k6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k6.Click
        'seria 2
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        'seria 1
        k6.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_1 = "prostokąt nakładany"
        ' Costs 70 per piece, the same as the other non-SWAROVSKI rectangle and square options.
        karnisz.końcówka_1_cena = 70
    End Sub

    Private Sub k7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k7.Click
        'seria 2
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        'seria 1
        k7.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_1 = "prostokąt"
        ' Any later click in this row overwrites both this name and this price, so only the last
        ' pick in the row counts.
        karnisz.końcówka_1_cena = 70
    End Sub

    ''' <summary>
    ''' k8 and k9 form the highest tier, at 190 per piece.
    ''' </summary>
    Private Sub k8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k8.Click
        'seria 2
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        'seria 1
        k8.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_1 = "prostokąt nakładany SWAROVSKI"
        ' 190 per piece shows as 380 for the pair.
        karnisz.końcówka_1_cena = 190
    End Sub


    Private Sub k9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k9.Click
        'seria 2
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        'seria 1
        k9.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_1 = "kwadrat nakładany SWAROVSKI"
        ' The same price as k8. Button2 would copy 380 into końcówka_1_cena_txt.
        karnisz.końcówka_1_cena = 190
    End Sub

    ''' <summary>
    ''' Second-row counterpart of k2. The names and prices mirror the first row option for option,
    ''' so changing a price means editing both handlers.
    ''' </summary>
    Private Sub k2_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_2.Click
        'seria 2
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        'seria 1
        k2_2.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_2 = "płaska"
        ' A price of 35 is doubled to 70 by Timer2 and by Button2.
        karnisz.końcówka_2_cena = 35
    End Sub

    Private Sub k2_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_3.Click
        'seria 2
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        'seria 1
        k2_3.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_2 = "kostka"
        ' Same as k3 in the first row: "kostka" at 35.
        karnisz.końcówka_2_cena = 35
    End Sub

    Private Sub k2_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_4.Click
        'seria 2
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        'seria 1
        k2_4.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_2 = "kwadrat nakładany"
        ' Start of the 70 tier for the second row, mirroring k4.
        karnisz.końcówka_2_cena = 70
    End Sub

    Private Sub k2_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_5.Click
        'seria 2
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        'seria 1
        k2_5.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_2 = "kwadrat"
        ' Mirrors k5: "kwadrat" at 70, shown as 140.
        karnisz.końcówka_2_cena = 70
    End Sub

    Private Sub k2_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_6.Click
        'seria 2
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        'seria 1
        k2_6.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_2 = "prostokąt nakładany"
        ' Mirrors k6. Any later click in this row overwrites the stored name and price.
        karnisz.końcówka_2_cena = 70
    End Sub

    Private Sub k2_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_7.Click
        'seria 2
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        'seria 1
        k2_7.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_2 = "prostokąt"
        ' Mirrors k7: "prostokąt" at 70 per piece.
        karnisz.końcówka_2_cena = 70
    End Sub

    Private Sub k2_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_8.Click
        'seria 2
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        'seria 1
        k2_8.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_2 = "prostokąt nakładany SWAROVSKI"
        ' Mirrors k8: 190 per piece, copied as 380.
        karnisz.końcówka_2_cena = 190
    End Sub

    Private Sub k2_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_9.Click
        'seria 2
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        'seria 1
        k2_9.BorderStyle = BorderStyle.Fixed3D
        'cena
        karnisz.końcówka_2 = "kwadrat nakładany SWAROVSKI"
        ' Mirrors k9, the last option of the second row.
        karnisz.końcówka_2_cena = 190
    End Sub

    ''' <summary>
    ''' The label is refreshed by polling the shared fields rather than by the click handlers
    ''' themselves. The first row click handlers only write karnisz fields, so the label changes on
    ''' the next tick after a click.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While the name is empty, as Load leaves it, the label keeps the blank text Load set. It
        ' does not show a stale price.
        If karnisz.końcówka_1 <> "" Then
            ' The number is joined as text after doubling. For example, "kostka" at 35 gives
            ' "kostka  70  zł/kpl. 2szt.".
            rodzaj_końcówki_1_txt.Text = karnisz.końcówka_1 & "  " & karnisz.końcówka_1_cena * 2 & "  zł/kpl. 2szt."
        End If
    End Sub

    ''' <summary>
    ''' Same polling for the second row, reading końcówka_2 and its price.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If karnisz.końcówka_2 <> "" Then
            ' For example, k2_8 at 190 gives "prostokąt nakładany SWAROVSKI  380  zł/kpl. 2szt.".
            rodzaj_końcówki_2_txt.Text = karnisz.końcówka_2 & "  " & karnisz.końcówka_2_cena * 2 & "  zł/kpl. 2szt."
        End If
    End Sub

    ''' <summary>
    ''' Runs each time the form loads. It resets the shared names so a choice left over from an
    ''' earlier use cannot satisfy Button2's checks.
    ''' </summary>
    Private Sub końcówka_quadro_20_20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The window title is taken from the shared kolor value.
        Text = karnisz.kolor
        rodzaj_końcówki_1_txt.Text = ""
        ' Only the name is cleared, not the price. The stale price cannot reach the target form,
        ' because Button2 rejects an empty name and every click sets the name and the price
        ' together.
        karnisz.końcówka_1 = ""
        rodzaj_końcówki_2_txt.Text = ""
        karnisz.końcówka_2 = ""
    End Sub
End Class
