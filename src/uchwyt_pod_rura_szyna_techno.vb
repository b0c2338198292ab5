''' <summary>
''' Lets the user pick one of two pictured options and a length, then confirms the choice. Clicking
''' a picture marks it, fills the length list and sets the description, unless kolor is "poler",
''' which is refused with a message. Confirming checks both choices and copies them into the shared
''' uchwyt_opis and uchwyt_dł. It then closes the form and, when gięcie is 0, shows the follow-up
''' form that matches średnica. Load resets every choice, builds the caption from moduł and colours
''' the markers from kolor.
''' </summary>
Public Class uchwyt_pod_rura_szyna_techno

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        ' Both borders are cleared first so that at most one picture shows Fixed3D. When kolor is
        ' "poler", neither picture stays marked.
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None

        ' On "poler" nothing else changes, so uchwyt_opis_txt keeps any earlier text.
        If kolor = "poler" Then

            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; satyna ; antico", MsgBoxStyle.Information)
        Else


            PictureBox2.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt rura / szyna TECHNO" & "   " & kolor
            ' The list is rebuilt on each click, so switching pictures never mixes their lengths.
            ' This option offers four lengths, while the other offers only "L=90".
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=40")
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            ' Resetting both boxes to "L= ?" forces a fresh length choice, because Button1_Click
            ' treats that text as unset.
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            kolekcja = "TECHNO"
        End If
    End Sub

    Private Sub PictureBox1Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click


        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None

        If kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; antico ; satyna", MsgBoxStyle.Information)
        Else

            PictureBox1.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt sufitowy rura / szyna TECHNO" & "   " & kolor
            ' Even with a single entry, the length must still be picked from the list before
            ' confirming.
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=90")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            kolekcja = "TECHNO"
        End If
    End Sub

    Private Sub uchwyt_dł_ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uchwyt_dł_ComboBox1.SelectedIndexChanged

        ' The copy into uchwyt_dł_txt is skipped while the combo still holds the placeholder.
        If uchwyt_dł_ComboBox1.Text = "L= ?" Then

            MsgBox("Proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information)


        Else

            ' Button1_Click reads this text box rather than the combo, so only a picked length
            ' counts.
            uchwyt_dł_txt.Text = uchwyt_dł_ComboBox1.Text

        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The checks run in order. For example, after picking a picture but no length, only the
        ' length message appears.
        If uchwyt_opis_txt.Text = "" Then

            MsgBox("proszę wybrać typ uchwytu", MsgBoxStyle.Information)

        ElseIf uchwyt_dł_txt.Text = "L= ?" Then

            MsgBox("proszę wybrać długość uchwytu L=", MsgBoxStyle.Information)
        Else

            ' The values are stored in the shared variables before closing so that the next form
            ' can read them.
            uchwyt_opis = uchwyt_opis_txt.Text
            uchwyt_dł = uchwyt_dł_txt.Text

            Me.Close()

            ' Any other gięcie value just closes the form. Each średnica value opens one form, and
            ' a value that matches no case opens nothing.
            If gięcie = 0 Then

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

                ' The paired sizes clear both end-type boxes, while the single sizes clear only
                ' the first.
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

    Private Sub uchwyt_pod_rura_szyna_techno_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Every opening starts with no picture marked, an empty list and the placeholder length.
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"

        ' This caption is provisional and is replaced below when moduł matches one of the four
        ' cases.
        Me.Text = techno_proste.ComboBox2.Text & "  " & techno_proste.ComboBox3.Text


        ' "poler" gives red markers, and the other three listed colours give lime. Any other kolor
        ' leaves the markers unchanged.
        If kolor = "inox" Then
            znacznik_1.BackColor = Color.Lime
            znacznik_2.BackColor = Color.Lime
        End If
        If kolor = "poler" Then
            znacznik_1.BackColor = Color.Red
            znacznik_2.BackColor = Color.Red
        End If
        If kolor = "antico" Then
            znacznik_1.BackColor = Color.Lime
            znacznik_2.BackColor = Color.Lime
        End If
        If kolor = "satyna" Then
            znacznik_1.BackColor = Color.Lime
            znacznik_2.BackColor = Color.Lime
        End If

        ' Each case builds the caption from the three combo boxes of the form named by moduł.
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


End Class
