''' <summary>
''' A dialog for choosing a handle: clicking one of three pictures outlines that picture, sets a
''' description built from the shared kolor value and fills the length list for that handle type.
''' Choosing a length copies it into uchwyt_dł_txt. Button1 checks that a type and a length are set,
''' then stores both in the shared uchwyt_opis and uchwyt_dł. It closes the dialog and, when gięcie
''' is 0, opens the end-piece form that matches średnica. The "L= ?" placeholder marks a length that
''' has not been chosen, so a type must be picked before a length.
''' </summary>
Public Class uchwyt_poj_szyna
    ''' <summary>
    ''' Load clears two picture borders and the length list and puts the "L= ?" placeholder in both
    ''' length fields, so Button1 rejects confirmation until a length is picked.
    ''' </summary>
    Private Sub uchwyt_poj_szyna_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.BorderStyle = Windows.Forms.BorderStyle.None
        PictureBox2.BorderStyle = Windows.Forms.BorderStyle.None
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"

        ' The title joins the three combo texts of the form named by moduł; if moduł matches no
        ' case, the title is left unchanged.
        Select Case moduł
            Case "techno_gięte"
                Text = My.Forms.techno_gięte.ComboBox1.Text & "  " & My.Forms.techno_gięte.ComboBox2.Text & "   " & My.Forms.techno_gięte.ComboBox3.Text
            Case "techno_proste"
                Text = My.Forms.techno_proste.ComboBox1.Text & "  " & My.Forms.techno_proste.ComboBox2.Text & "   " & My.Forms.techno_proste.ComboBox3.Text
            Case "classic_artdeco_gięte"
                Text = My.Forms.classic_artdeco_gięte.ComboBox1.Text & "  " & My.Forms.classic_artdeco_gięte.ComboBox2.Text & "   " & My.Forms.classic_artdeco_gięte.ComboBox3.Text
            Case "classic_artdeco_proste"
                Text = My.Forms.classic_artdeco_proste.ComboBox1.Text & "  " & My.Forms.classic_artdeco_proste.ComboBox2.Text & "   " & My.Forms.classic_artdeco_proste.ComboBox3.Text
        End Select
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        PictureBox1.BorderStyle = Windows.Forms.BorderStyle.None
        PictureBox2.BorderStyle = Windows.Forms.BorderStyle.None
        PictureBox3.BorderStyle = Windows.Forms.BorderStyle.None

        ' For "poler", only the message appears: all borders stay cleared and the description and
        ' length list are not changed.
        If kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; antico ; satyna", MsgBoxStyle.Information)
        Else
            PictureBox1.BorderStyle = Windows.Forms.BorderStyle.Fixed3D

            uchwyt_opis_txt.Text = "uchwyt sufitowy TECHNO   " & kolor
            ' The list is cleared before adding, so lengths from a previously clicked picture do
            ' not build up, and the placeholder is reset so an earlier length cannot carry over to
            ' the new type.
            uchwyt_dł_ComboBox1.Items.Clear()

            uchwyt_dł_ComboBox1.Items.Add("L=90")

            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            ' Every handle picture on this form sets the collection to "TECHNO".
            kolekcja = "TECHNO"
        End If
    End Sub


    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        PictureBox1.BorderStyle = Windows.Forms.BorderStyle.None
        PictureBox2.BorderStyle = Windows.Forms.BorderStyle.None
        PictureBox3.BorderStyle = Windows.Forms.BorderStyle.None

        If kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; satyna ; antico", MsgBoxStyle.Information)
        Else
            PictureBox2.BorderStyle = Windows.Forms.BorderStyle.Fixed3D

            uchwyt_opis_txt.Text = "uchwyt TECHNO   " & kolor
            uchwyt_dł_ComboBox1.Items.Clear()

            ' Five lengths from 40 to 200 in steps of 40.
            uchwyt_dł_ComboBox1.Items.Add("L=40")
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            uchwyt_dł_ComboBox1.Items.Add("L=200")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            kolekcja = "TECHNO"
        End If
    End Sub


    Private Sub uchwyt_dł_ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles uchwyt_dł_ComboBox1.SelectedIndexChanged
        ' While the combo text is still the placeholder, a message appears instead of copying;
        ' otherwise the chosen text becomes the value Button1 checks.
        If uchwyt_dł_ComboBox1.Text = "L= ?" Then
            MsgBox("Proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information)
        Else
            uchwyt_dł_txt.Text = uchwyt_dł_ComboBox1.Text
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The type is checked before the length, and either failure exits before anything is
        ' stored.
        If uchwyt_opis_txt.Text = "" Then
            MsgBox("proszę wybrać typ uchwytu", MsgBoxStyle.Information)
            Exit Sub
        End If
        If uchwyt_dł_txt.Text = "L= ?" Then
            MsgBox("proszę wybrać długość uchwytu L=", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Both values are copied to shared variables before Close so the next form can read them.
        uchwyt_opis = uchwyt_opis_txt.Text
        uchwyt_dł = uchwyt_dł_txt.Text

        ' Code after Close still runs in this handler, so the next form opens after this dialog
        ' closes.
        Close()
        ' An end-piece form opens only when gięcie is 0, and at most one średnica string matches.
        ' For example, "ø 16/16" opens końcówka_techno_fi_16_16 and blanks both of its end fields.
        ' A string with no match opens nothing.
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
            ' Paired diameters such as "ø 12/12" use forms with two end fields, and both are
            ' cleared.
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
    End Sub


    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        PictureBox1.BorderStyle = Windows.Forms.BorderStyle.None
        PictureBox2.BorderStyle = Windows.Forms.BorderStyle.None
        PictureBox3.BorderStyle = Windows.Forms.BorderStyle.None

        If kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; antico ; satyna", MsgBoxStyle.Information)
        Else
            PictureBox3.BorderStyle = Windows.Forms.BorderStyle.Fixed3D

            uchwyt_opis_txt.Text = "uchwyt sufitowy do bezpośredniego montażu   " & kolor
            uchwyt_dł_ComboBox1.Items.Clear()

            ' Direct mounting offers the single entry "S=0", and it is still checked against the
            ' same "L= ?" placeholder.
            uchwyt_dł_ComboBox1.Items.Add("S=0")

            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            kolekcja = "TECHNO"
        End If
    End Sub
End Class
