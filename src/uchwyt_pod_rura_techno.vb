''' <summary>
''' Runs a dialog where the user picks one of two bracket pictures, chooses a length from the list
''' that pick fills, and confirms. The confirm button stores the description and length in the
''' shared karnisz fields, closes the dialog and, when karnisz.gięcie is 0, opens the end-cap form
''' that matches karnisz.średnica. The karnisz.kolor value is read throughout: "poler" blocks both
''' pictures and turns the markers red. A picture click must come before a length choice, because
''' Load leaves the length list empty.
''' </summary>
Public Class uchwyt_pod_rura_techno

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        ' Both borders are cleared first so that at most one picture looks selected. On the
        ' "poler" branch neither picture stays highlighted, and any description from an earlier
        ' pick is left as it was.
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None

        If karnisz.kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; antico ; satyna", MsgBoxStyle.Information)
        Else
            ' This bracket offers only one length, L=90. The combo box and the length text go back
            ' to "L= ?" so that Button1 refuses to continue until a length is chosen again.
            PictureBox1.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt sufitowy TECHNO" & "   " & karnisz.kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=90")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            karnisz.kolekcja = "TECHNO"
        End If

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None

        If karnisz.kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; satyna ; antico", MsgBoxStyle.Information)
        Else
            ' Unlike PictureBox1, this bracket offers four lengths. The reset to "L= ?" still
            ' forces a fresh choice after switching between pictures.
            PictureBox2.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt TECHNO" & "   " & karnisz.kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=40")
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            karnisz.kolekcja = "TECHNO"
        End If

    End Sub

    Private Sub uchwyt_dł_ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uchwyt_dł_ComboBox1.SelectedIndexChanged
        ' "L= ?" is the placeholder set by Load and both picture handlers. Only a real list item
        ' gets copied into uchwyt_dł_txt.
        If uchwyt_dł_ComboBox1.Text = "L= ?" Then
            MsgBox("Proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Button1 checks uchwyt_dł_txt, not the combo box, so this copy is what counts as choosing
        ' a length.
        uchwyt_dł_txt.Text = uchwyt_dł_ComboBox1.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The description stays empty until a picture has been clicked while the colour is not
        ' "poler".
        If uchwyt_opis_txt.Text = "" Then
            MsgBox("proszę wybrać typ uchwytu", MsgBoxStyle.Information)
            Exit Sub
        End If
        If uchwyt_dł_txt.Text = "L= ?" Then
            MsgBox("proszę wybrać długość uchwytu L=", MsgBoxStyle.Information)
            Exit Sub
        End If
        karnisz.uchwyt_opis = uchwyt_opis_txt.Text
        karnisz.uchwyt_dł = uchwyt_dł_txt.Text

        ' Closing the form does not end this handler, so the follow-up form below is still opened.
        Me.Close()

        ' When gięcie is not 0, this handler opens no further form. Diameters are matched as exact
        ' strings. For example, "ø 16/16" shows końcówka_techno_fi_16_16 and clears both of its
        ' end fields, while single-diameter forms clear one field.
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

    Private Sub uchwyt_pod_rura_techno_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None

        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"


        ' This title from techno_proste is overwritten further down whenever karnisz.moduł matches
        ' one of the four cases. For any other module it stays.
        Me.Text = techno_proste.ComboBox2.Text & "  " & techno_proste.ComboBox3.Text

        ' Markers turn green for inox, antico and satyna and red for poler, matching the colour
        ' block in the picture handlers. Any other colour leaves them unchanged.
        If karnisz.kolor = "inox" Then
            znacznik_1.BackColor = Color.Lime
            znacznik_2.BackColor = Color.Lime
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


End Class
