''' <summary>
''' Lets the user pick one of three handle pictures, loads the length combo box with the lengths
''' valid for that pick, and hands the chosen description and length to shared variables before
''' opening an end-piece form. Load resets all selection state and titles the window from the three
''' combo boxes of whichever form moduł names. Each picture click first clears every border, then
''' either refuses when kolor is "poler" or highlights that picture, writes the description, reloads
''' the lengths and sets kolekcja to "TECHNO". The length combo copies its choice into
''' uchwyt_dł_txt, and Button1 requires both a description and a real length before committing. The
''' text "L= ?" marks an unchosen length throughout.
''' </summary>
Public Class uchwyt_pod_szyna_szyna
    Private Sub uchwyt_pod_szyna_szyna_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        ' Both length fields start at the "L= ?" placeholder, which Button1 treats as no length
        ' chosen.
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"
        ' If moduł matches none of the four cases, the window title is left unchanged.
        Select Case moduł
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
        ' All three borders are cleared before the check, so a refused click also removes any
        ' earlier highlight.
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        ' For "poler" nothing is highlighted and the description and lengths stay as they were, so
        ' an earlier pick can still be committed.
        If kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & Chr(10) & "inox ; antico ; satyna", MsgBoxStyle.Information)
        Else
            PictureBox1.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt sufitowy TECHNO   " & kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            ' This type offers a single length, L=90.
            uchwyt_dł_ComboBox1.Items.Add("L=90")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            ' Every accepted pick sets kolekcja to the same value, whichever picture was clicked.
            kolekcja = "TECHNO"
        End If
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        If kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & Chr(10) & "inox ; satyna ; antico", MsgBoxStyle.Information)
        Else
            PictureBox2.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt TECHNO   " & kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            ' This type has four lengths from 40 to 120 in steps of 40, plus 160.
            uchwyt_dł_ComboBox1.Items.Add("L=40")
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            kolekcja = "TECHNO"
        End If
    End Sub

    Private Sub uchwyt_dł_ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uchwyt_dł_ComboBox1.SelectedIndexChanged
        ' Only a real list item is copied, so uchwyt_dł_txt never receives the placeholder from
        ' this handler.
        If uchwyt_dł_ComboBox1.Text = "L= ?" Then
            MsgBox("Proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information)
        Else
            uchwyt_dł_txt.Text = uchwyt_dł_ComboBox1.Text
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Checks run in order: a type must be chosen first, then a length, so an empty description
        ' reports the type even when the length is also missing.
        If uchwyt_opis_txt.Text = "" Then
            MsgBox("proszę wybrać typ uchwytu", MsgBoxStyle.Information)
        ElseIf uchwyt_dł_txt.Text = "L= ?" Then
            MsgBox("proszę wybrać długość uchwytu L=", MsgBoxStyle.Information)
        Else
            ' Values are copied into the shared variables before the form closes, so the next form
            ' can read them.
            uchwyt_opis = uchwyt_opis_txt.Text
            uchwyt_dł = uchwyt_dł_txt.Text
            ' The handler keeps running after Close and goes on to open the next form.
            Me.Close()
            ' When gięcie is not 0, the form only closes and no end-piece form opens.
            If gięcie = 0 Then
                ' The diameter chooses the end-piece form. Single sizes clear one end-type field;
                ' paired sizes clear two. For example, "ø 16/16" shows końcówka_techno_fi_16_16
                ' and empties both of its fields.
                If średnica = "ø 12" Then
                    końcówka_techno_fi_12.Show()
                    końcówka_techno_fi_12.rodzaj_końcówki_1_txt.Text = ""
                End If
                If średnica = "ø 16" Then
                    końcówka_techno_fi_16.Show()
                    końcówka_techno_fi_16.rodzaj_końcówki_1_txt.Text = ""
                End If
                If średnica = "ø 30" Then
                    końcówka_fi_30.Show()
                    końcówka_fi_30.rodzaj_końcówki_1_txt.Text = ""
                End If
                If średnica = "ø 20" Then
                    końcówka_fi_20.Show()
                    końcówka_fi_20.rodzaj_końcówki_1_txt.Text = ""
                End If
                If średnica = "ø 12/12" Then
                    końcówka_techno_fi_12_12.Show()
                    końcówka_techno_fi_12_12.rodzaj_końcówki_1_txt.Text = ""
                    końcówka_techno_fi_12_12.rodzaj_końcówki_2_txt.Text = ""
                End If
                If średnica = "ø 16/16" Then
                    końcówka_techno_fi_16_16.Show()
                    końcówka_techno_fi_16_16.rodzaj_końcówki_1_txt.Text = ""
                    końcówka_techno_fi_16_16.rodzaj_końcówki_2_txt.Text = ""
                End If
                If średnica = "ø 20/20" Then
                    końcówka_fi_20_20.Show()
                    końcówka_fi_20_20.rodzaj_końcówki_1_txt.Text = ""
                    końcówka_fi_20_20.rodzaj_końcówki_2_txt.Text = ""
                End If
                If średnica = "ø 30/20" Then
                    końcówka_fi_30_20.Show()
                    końcówka_fi_30_20.rodzaj_końcówki_1_txt.Text = ""
                    końcówka_fi_30_20.rodzaj_końcówki_2_txt.Text = ""
                End If
            End If

        End If
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        If kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & Chr(10) & "inox ; antico ; satyna", MsgBoxStyle.Information)
        Else
            PictureBox3.BorderStyle = BorderStyle.Fixed3D
            ' The picture-3 description does not include the word TECHNO, yet kolekcja below is
            ' still set to "TECHNO".
            uchwyt_opis_txt.Text = "uchwyt sufitowy do bezpośredniego montażu   " & kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            ' This entry starts with "S=" rather than "L=", but the length checks only compare
            ' against the placeholder, so it is accepted.
            uchwyt_dł_ComboBox1.Items.Add("S=60")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            kolekcja = "TECHNO"
        End If
    End Sub
End Class
