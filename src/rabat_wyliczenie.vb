''' <summary>
''' Recomputes discount figures from karnisz.cena_zestawu whenever the percentage changes, keeping
''' the percentage text box and TrackBar1 showing the same value.
''' </summary>
Public Class rabat_wyliczenie
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub rabat_w_procentach_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rabat_w_procentach.TextChanged
        brutto_zł.Text = karnisz.cena_zestawu
        ' Net is gross divided by 1.22, rounded to 2 places; e.g. 122 gives 100.
        netto_zł.Text = Math.Round(karnisz.cena_zestawu / 1.22, 2)

        ' For a price of 122 at 10 %, the discount is 12.2, gross after discount 109.8, and net
        ' after discount 90.
        rabat_zł.Text = Math.Round((karnisz.cena_zestawu * rabat_w_procentach.Text) / 100, 2)

        'brutto_zł_po_rabacie
        brutto_zł_z_rabatem.Text = Math.Round(CDbl(karnisz.cena_zestawu) - rabat_zł.Text, 2)

        netto_zł_z_rabatem.Text = Math.Round((CDbl(karnisz.cena_zestawu) - rabat_zł.Text) / 1.22, 2)

        ' Setting Value in code does not raise Scroll, so the two handlers do not call each other
        ' endlessly.
        TrackBar1.Value = rabat_w_procentach.Text
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Assigning Text raises TextChanged, which also refreshes brutto_zł.
        rabat_w_procentach.Text = TrackBar1.Value
        Me.Text = "rabat = " & rabat_w_procentach.Text & " %"
        netto_zł.Text = Math.Round(karnisz.cena_zestawu / 1.22, 2)
        rabat_zł.Text = Math.Round(((karnisz.cena_zestawu * rabat_w_procentach.Text) / 100), 2)

        'brutto_zł_po_rabacie
        brutto_zł_z_rabatem.Text = Math.Round(CDbl(karnisz.cena_zestawu) - rabat_zł.Text, 2)

        netto_zł_z_rabatem.Text = Math.Round((CDbl(karnisz.cena_zestawu) - rabat_zł.Text) / 1.22, 2)

    End Sub

    Private Sub rabat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
