''' <summary>
''' Lets the user pick one end piece for a rod from twenty clickable images (k1 to k20) and hands
''' that choice back to the form that opened it. Each image handler clears the 3D border on all
''' twenty images, marks the clicked one, and stores the piece's name and single-piece price in
''' karnisz.końcówka_1 and karnisz.końcówka_1_cena. Some pieces are refused for the module
''' "techno_proste" or the colour "poler", and Load paints the matching z markers red. Timer1 keeps
''' a summary label in step with the stored choice. Button2 then writes name, quantity 2 and doubled
''' price into the form named by karnisz.moduł, and closes.
''' </summary>
Public Class końcówka_fi_30
    ''' <summary>
    ''' Every image handler follows this pattern: clear all twenty borders, raise the clicked one,
    ''' then store name and price. As a result exactly one image looks selected, and it always
    ''' matches the values held in karnisz.
    ''' </summary>
    Private Sub k1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k1.Click
        ' The previous selection is not tracked anywhere, so every border is cleared
        ' unconditionally. The clicked image is cleared along with the others and is then raised
        ' again below.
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

        ' This must come after the clearing block. If it came before, the clearing of k1 above
        ' would wipe it and no image would look selected.
        k1.BorderStyle = BorderStyle.Fixed3D
        ' Button2 and Timer1_Tick both read this field. A non-empty value is what lets Button2
        ' proceed past its "nothing chosen" check.
        karnisz.końcówka_1 = "walec"
        ' This is the price of one piece. Button2 and the timer double it for a pair, so 25
        ' becomes 50.
        karnisz.końcówka_1_cena = 25
    End Sub

    ''' <summary>
    ''' Same pattern as k1, with no availability check: any module and colour may take this piece.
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

        k2.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "półkula"
        ' Unit price 50, so the pair is written and shown as 100.
        karnisz.końcówka_1_cena = 50
    End Sub

    ''' <summary>
    ''' Same pattern as k1, storing a different piece name at a unit price of 60.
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
        ' 60 per piece gives 120 for the pair in both Button2 and the timer label.
        karnisz.końcówka_1_cena = 60
    End Sub

    ''' <summary>
    ''' Same as k3 but with a different name. The unit price of 60 is identical, so the pair total
    ''' is also 120.
    ''' </summary>
    Private Sub k4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k4.Click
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

        k4.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "ceramika melon czerwień"
        karnisz.końcówka_1_cena = 60
    End Sub

    ''' <summary>
    ''' Two checks run before anything changes. A refused click leaves the previous selection, its
    ''' border and its stored price exactly as they were.
    ''' </summary>
    Private Sub k5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k5.Click
        ' The module check comes first. If the module is "techno_proste" and the colour is also
        ' "poler", only this message appears, because Exit Sub skips the colour check.
        If karnisz.moduł = "techno_proste" Then
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & _
       "kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If


        ' Only k5 and k6 carry this colour check. Load paints z5 and z6 red under the same
        ' condition, so the marker and the refusal stay consistent.
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If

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

        ' This is reached only when neither check refused the click. 50 per piece gives 100 for
        ' the pair.
        k5.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "talia art-deco"
        karnisz.końcówka_1_cena = 50
    End Sub

    ''' <summary>
    ''' These are the same two refusals as k5, in the same order, paired with the z6 marker that
    ''' Load colours.
    ''' </summary>
    Private Sub k6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k6.Click
        If karnisz.moduł = "techno_proste" Then
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & _
        "kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If

        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If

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

        ' 25 per piece, so the pair is 50.
        k6.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "art-deco"
        karnisz.końcówka_1_cena = 25
    End Sub

    ''' <summary>
    ''' This handler has no checks, so it succeeds for every module and colour.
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

        k7.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "ceramika ul ecru"
        karnisz.końcówka_1_cena = 60
    End Sub

    ''' <summary>
    ''' Same as k7 with a different name and the same unit price of 60.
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

        k8.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "ceramika ul brąz"
        karnisz.końcówka_1_cena = 60
    End Sub

    ''' <summary>
    ''' Same unconditional pattern, again at 60 per piece.
    ''' </summary>
    Private Sub k9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k9.Click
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

        k9.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "kula czkło mrożone"
        karnisz.końcówka_1_cena = 60
    End Sub

    ''' <summary>
    ''' Only the module is checked here, so "poler" is accepted for this piece. The message
    ''' accordingly lists poler among the colours. Load's z10 marker follows the same single
    ''' condition.
    ''' </summary>
    Private Sub k10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k10.Click
        If karnisz.moduł = "techno_proste" Then
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & _
         "kolor: antico ; satyna ; poler", MsgBoxStyle.Information)
            Exit Sub
        End If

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

        ' 25 per piece gives 50 for the pair.
        k10.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "duża ozdobna"
        karnisz.końcówka_1_cena = 25
    End Sub

    ''' <summary>
    ''' This handler has no checks, and the glass pieces from here to k14 all cost 60 per piece.
    ''' </summary>
    Private Sub k11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k11.Click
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

        k11.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "kula szkło zielone"
        karnisz.końcówka_1_cena = 60
    End Sub

    ''' <summary>
    ''' Same as k11, but a different colour name is stored.
    ''' </summary>
    Private Sub k12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k12.Click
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

        k12.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "kula szkło pomarańczowe"
        karnisz.końcówka_1_cena = 60
    End Sub

    ''' <summary>
    ''' Same unconditional pattern, with a different shape name at 60.
    ''' </summary>
    Private Sub k13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k13.Click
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

        k13.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "ul szkło pomarańczowe"
        karnisz.końcówka_1_cena = 60
    End Sub

    ''' <summary>
    ''' Same as k13, with the other glass colour.
    ''' </summary>
    Private Sub k14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k14.Click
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

        k14.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "ul szkło zielone"
        karnisz.końcówka_1_cena = 60
    End Sub

    ''' <summary>
    ''' Only the module check applies here, matching the red z15 marker from Load. A refused click
    ''' keeps whatever was chosen before.
    ''' </summary>
    Private Sub k15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k15.Click
        If karnisz.moduł = "techno_proste" Then
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & _
      "kolor poler antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If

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

        k15.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "talia ozdobna"
        ' 50 per piece, so the pair is 100.
        karnisz.końcówka_1_cena = 50
    End Sub

    ''' <summary>
    ''' This handler has no checks. The piece is one of the three highest-priced choices on the
    ''' form.
    ''' </summary>
    Private Sub k16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k16.Click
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

        k16.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "kula ø 50 SWAROVSKI"
        ' 290 per piece, so Button2 writes 580 and the timer shows "kula ø 50 SWAROVSKI  580
        ' zł/kpl. 2szt.".
        karnisz.końcówka_1_cena = 290
    End Sub

    ''' <summary>
    ''' Same unconditional pattern.
    ''' </summary>
    Private Sub k17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k17.Click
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

        k17.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "półkula SWAROVSKI"
        ' 220 per piece gives 440 for the pair.
        karnisz.końcówka_1_cena = 220
    End Sub

    ''' <summary>
    ''' Only the module check applies here, matching the red z18 marker set in Load.
    ''' </summary>
    Private Sub k18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k18.Click
        If karnisz.moduł = "techno_proste" Then
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & _
       "kolor: antico ; satyna ; poler", MsgBoxStyle.Information)
            Exit Sub
        End If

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

        k18.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "duża gładka"
        ' 25 per piece, so the pair is 50.
        karnisz.końcówka_1_cena = 25
    End Sub

    ''' <summary>
    ''' This handler has no checks.
    ''' </summary>
    Private Sub k19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k19.Click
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

        k19.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "kula"
        ' 50 per piece gives 100 for the pair.
        karnisz.końcówka_1_cena = 50
    End Sub
    ''' <summary>
    ''' Commits the current choice to the calling form and closes this one. It reads only karnisz,
    ''' not the borders, so it relies on the image handlers having kept the two in step.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Load blanks this field on every open, so an empty value here means no image click was
        ' accepted since then. That covers the case where every click was refused by an
        ' availability check.
        If karnisz.końcówka_1 = "" Then
            MsgBox("Proszę wybrać rodzaj końcówki", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The module string picks which form receives the values. There is no Case Else: for any
        ' other value nothing is written and this form stays open.
        Select Case karnisz.moduł


            Case "classic_artdeco_gięte"

                ' Every branch writes the same three values. The quantity is fixed at "2", and the
                ' price is the unit price doubled, so a piece at 60 is written as 120.
                classic_artdeco_gięte.końcówka_1_txt.Text = karnisz.końcówka_1
                classic_artdeco_gięte.końcówka_1_ilość_txt.Text = "2"
                classic_artdeco_gięte.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                ' The form closes only after all three values have been written, so the target
                ' form never gets a partial update.
                Me.Close()


            Case "classic_artdeco_proste"

                ' Same three writes as above, into the straight classic/art-deco form.
                classic_artdeco_proste.końcówka_1_txt.Text = karnisz.końcówka_1
                classic_artdeco_proste.końcówka_1_ilość_txt.Text = "2"
                classic_artdeco_proste.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                Me.Close()


            Case "techno_proste"

                ' This target can only receive pieces that passed the module checks above, because
                ' k5, k6, k10, k15 and k18 refuse "techno_proste".
                techno_proste.końcówka_1_txt.Text = karnisz.końcówka_1
                techno_proste.końcówka_1_ilość_txt.Text = "2"
                techno_proste.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                Me.Close()


            Case "techno_gięte"

                ' Same three writes for the curved techno form. No piece is refused for this
                ' module.
                techno_gięte.końcówka_1_txt.Text = karnisz.końcówka_1
                techno_gięte.końcówka_1_ilość_txt.Text = "2"
                techno_gięte.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                Me.Close()


        End Select

    End Sub

    ''' <summary>
    ''' Polls the shared choice instead of being told about it, so the label catches up on the next
    ''' tick after any image click.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' While nothing has been chosen, the label keeps the blank text set in Load, not an
        ' empty-name summary.
        If karnisz.końcówka_1 <> "" Then

            ' Name, two spaces, the doubled price, then the unit text. For example, a unit price
            ' of 50 gives "kula  100  zł/kpl. 2szt.".
            rodzaj_końcówki_1_txt.Text = karnisz.końcówka_1 _
                & "  " & karnisz.końcówka_1_cena * 2 & "  zł/kpl. 2szt."
        End If

    End Sub

    ''' <summary>
    ''' Prepares the form from the shared karnisz values before the user can click anything.
    ''' </summary>
    Private Sub końcówka_fi_30_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The window title shows the chosen colour.
        Me.Text = karnisz.kolor

        rodzaj_końcówki_1_txt.Text = ""
        ' Clears any choice left over from an earlier use, so Button2's empty check cannot accept
        ' a stale piece.
        karnisz.końcówka_1 = ""
        ' The group caption joins karnisz.bieg_1 and karnisz.fi_1 with a single space.
        GroupBox1.Text = karnisz.bieg_1 & " " & karnisz.fi_1

        ' z5 and z6 are turned red here under exactly the condition on which k5 and k6 refuse a
        ' click.
        If karnisz.kolor = "poler" Then
            z5.BackColor = Color.Red
            z6.BackColor = Color.Red
        End If

        ' These five markers match the five pieces whose handlers refuse the "techno_proste"
        ' module. When the colour is also "poler", z5 and z6 are simply set red twice.
        If karnisz.moduł = "techno_proste" Then
            z5.BackColor = Color.Red
            z6.BackColor = Color.Red
            z10.BackColor = Color.Red
            z15.BackColor = Color.Red
            z18.BackColor = Color.Red
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the other image handlers, with no availability check.
    ''' </summary>
    Private Sub k20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k20.Click

        ' Only the other nineteen borders are cleared here. k20 is raised just below, so the end
        ' state still has exactly one marked image.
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

        k20.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "kula ø 60 SWAROVSKI"
        ' This is the highest unit price on the form: 390 per piece, giving 780 for the pair.
        karnisz.końcówka_1_cena = 390
    End Sub

    ''' <summary>
    ''' This handler is attached to the z10 marker but has no body, so clicking the marker does
    ''' nothing. Only the image k10 changes the selection.
    ''' </summary>
    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles z10.Click

    End Sub

    ''' <summary>
    ''' This handler is attached to the z18 marker and likewise performs no action when the marker
    ''' is clicked.
    ''' </summary>
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles z18.Click

    End Sub
End Class
