''' <summary>
''' Lets the user pick an ART-DECO rail bracket and its length L, stores the choice in shared fields
''' of karnisz, then opens the end-cap form that matches the chosen diameter. Load resets the
''' selection, colours the two markers by karnisz.kolor and builds the caption from the module form
''' named in karnisz.moduł. Clicking either picture selects a bracket type, but only for finishes
''' other than inox and poler, and fills the length list. The combo copies the chosen length into
''' uchwyt_dł_txt. Button1 checks both choices before saving them and moving on.
''' </summary>
Public Class uchwyt_pod_rura_szyna
    Private Sub uchwyt_pod_rura_szyna_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None

        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"

        ' Markers turn red for inox and poler, the finishes the pictures reject, and lime for
        ' antico and satyna, which they accept; any other colour leaves the markers as designed.
        If karnisz.kolor = "inox" Then
            znacznik_1.BackColor = Color.Red
            znacznik_2.BackColor = Color.Red
        End If
        If karnisz.kolor = "poler" Then
            znacznik_1.BackColor = Color.Red
            znacznik_2.BackColor = Color.Red
        End If
        If karnisz.kolor = "antico" Then
            znacznik_1.BackColor = Color.Lime
            znacznik_2.BackColor = Color.Lime
        End If
        If karnisz.kolor = "satyna" Then
            znacznik_1.BackColor = Color.Lime
            znacznik_2.BackColor = Color.Lime
        End If

        ' The caption joins three combo texts from the module form named in karnisz.moduł; an
        ' unmatched module leaves the designer title.
        Select Case karnisz.moduł
            Case "techno_gięte"
                Me.Text = techno_gięte.ComboBox1.Text & "  " & techno_gięte.ComboBox2.Text & "   " & techno_gięte.ComboBox3.Text
            Case "techno_proste"
                Me.Text = techno_proste.ComboBox1.Text & "  " & techno_proste.ComboBox2.Text & "   " & techno_proste.ComboBox3.Text
            Case "classic_artdeco_gięte"
                Me.Text = classic_artdeco_gięte.ComboBox1.Text & "  " & classic_artdeco_gięte.ComboBox2.Text & "   " & classic_artdeco_gięte.ComboBox3.Text
            Case "classic_artdeco_proste"
                Me.Text = classic_artdeco_proste.ComboBox1.Text & "  " & classic_artdeco_proste.ComboBox2.Text & "   " & classic_artdeco_proste.ComboBox3.Text
        End Select
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Both borders are cleared first so at most one picture is ever framed, and a rejected
        ' click leaves neither framed.
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        If karnisz.kolor = "inox" Or karnisz.kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        PictureBox1.BorderStyle = BorderStyle.Fixed3D
        uchwyt_opis_txt.Text = "uchwyt rura / szyna ART-DECO   " & karnisz.kolor

        ' The list is rebuilt for each bracket type and the text is reset to "L= ?", so a length
        ' valid for one type cannot carry over: L=160 picked here is dropped when the ceiling
        ' bracket, which offers only L=100, is clicked.
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Items.Add("L=80")
        uchwyt_dł_ComboBox1.Items.Add("L=120")
        uchwyt_dł_ComboBox1.Items.Add("L=160")
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"

        ' kolekcja is set only after the colour check passes, so a rejected click leaves it
        ' unchanged.
        karnisz.kolekcja = "ART-DECO"
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        If karnisz.kolor = "poler" Or karnisz.kolor = "inox" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If
        PictureBox2.BorderStyle = BorderStyle.Fixed3D
        uchwyt_opis_txt.Text = "uchwyt sufitowy rura / szyna ART-DECO   " & karnisz.kolor

        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Items.Add("L=100")
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"

        karnisz.kolekcja = "ART-DECO"
    End Sub

    Private Sub uchwyt_dł_ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uchwyt_dł_ComboBox1.SelectedIndexChanged
        ' Guards against the "L= ?" placeholder ever being copied as a real length.
        If uchwyt_dł_ComboBox1.Text = "L= ?" Then
            MsgBox("Proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information)
            Exit Sub
        End If
        uchwyt_dł_txt.Text = uchwyt_dł_ComboBox1.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' uchwyt_opis_txt stays empty until a picture click is accepted, and uchwyt_dł_txt holds
        ' "L= ?" until a length is picked, so these two checks require both choices.
        If uchwyt_opis_txt.Text = "" Then MsgBox("proszę wybrać typ uchwytu", MsgBoxStyle.Information) : Exit Sub
        If uchwyt_dł_txt.Text = "L= ?" Then MsgBox("proszę wybrać długość uchwytu L=", MsgBoxStyle.Information) : Exit Sub

        karnisz.uchwyt_opis = uchwyt_opis_txt.Text
        karnisz.uchwyt_dł = uchwyt_dł_txt.Text

        ' The handler keeps running after Close, so the next form is opened from here.
        Me.Close()

        ' Only when karnisz.gięcie is 0 does an end-cap form open; otherwise the flow ends here.
        ' The diameter text picks the form, and its end-cap field is cleared so a previous choice
        ' does not remain.
        If karnisz.gięcie = 0 Then
            If karnisz.średnica = "ø 12" Then
                końcówka_techno_fi_12.Show()
                końcówka_techno_fi_12.rodzaj_końcówki_1_txt.Text = ""
            End If
            If karnisz.średnica = "ø 16" Then
                końcówka_techno_fi_16.Show()
                końcówka_techno_fi_16.rodzaj_końcówki_1_txt.Text = ""
            End If
            If karnisz.średnica = "ø 30" Then
                końcówka_fi_30.Show()
                końcówka_fi_30.rodzaj_końcówki_1_txt.Text = ""
            End If
            If karnisz.średnica = "ø 20" Then
                końcówka_fi_20.Show()
                końcówka_fi_20.rodzaj_końcówki_1_txt.Text = ""
            End If

            ' Double-rod diameters such as "ø 16/16" use forms with two end-cap fields, and both
            ' are cleared.
            If karnisz.średnica = "ø 12/12" Then
                końcówka_techno_fi_12_12.Show()
                końcówka_techno_fi_12_12.rodzaj_końcówki_1_txt.Text = ""
                końcówka_techno_fi_12_12.rodzaj_końcówki_2_txt.Text = ""
            End If
            If karnisz.średnica = "ø 16/16" Then
                końcówka_techno_fi_16_16.Show()
                końcówka_techno_fi_16_16.rodzaj_końcówki_1_txt.Text = ""
                końcówka_techno_fi_16_16.rodzaj_końcówki_2_txt.Text = ""
            End If
            If karnisz.średnica = "ø 20/20" Then
                końcówka_fi_20_20.Show()
                końcówka_fi_20_20.rodzaj_końcówki_1_txt.Text = ""
                końcówka_fi_20_20.rodzaj_końcówki_2_txt.Text = ""
            End If
            If karnisz.średnica = "ø 30/20" Then
                końcówka_fi_30_20.Show()
                końcówka_fi_30_20.rodzaj_końcówki_1_txt.Text = ""
                końcówka_fi_30_20.rodzaj_końcówki_2_txt.Text = ""
            End If
        End If
    End Sub
End Class
