''' <summary>
''' Lets the user pick a pipe handle type and length for the values held in karnisz, then opens an
''' end-cap form. Load clears the picture selection, paints red markers for colours that rule out
''' some handles, and titles the window from the form named by karnisz.moduł. Each picture click
''' first clears all seven borders, then either refuses the current karnisz.kolor with a message or
''' marks itself, writes a description, refills the length list and sets karnisz.kolekcja. Choosing
''' a length copies it to uchwyt_dł_txt. Button1 checks both fields, stores them in karnisz, closes,
''' and opens the end-cap form matching karnisz.średnica when karnisz.gięcie is 0.
''' </summary>
Public Class uchwyt_poj_rura

    Private Sub uchwyt_poj_rura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Start with no picture highlighted, because a Fixed3D border is how the click handlers
        ' mark the chosen handle.
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox5.BorderStyle = BorderStyle.None
        PictureBox8.BorderStyle = BorderStyle.None
        PictureBox9.BorderStyle = BorderStyle.None
        ' The length list stays empty until a handle picture is accepted, so both the combo box
        ' and uchwyt_dł_txt show the placeholder "L= ?". Button1 treats that placeholder in
        ' uchwyt_dł_txt as no length chosen.
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"
        ' For "inox" all seven markers turn red, and each of the seven click-handled pictures
        ' refuses "inox".
        If karnisz.kolor = "inox" Then
            znacznik_1.BackColor = Color.Red
            znacznik_2.BackColor = Color.Red
            znacznik_3.BackColor = Color.Red
            znacznik_4.BackColor = Color.Red
            znacznik_5.BackColor = Color.Red
            znacznik_6.BackColor = Color.Red
            znacznik_7.BackColor = Color.Red
        End If
        ' For "poler" only three markers turn red, and three handlers (PictureBox4, 3 and 8)
        ' refuse "poler".
        If karnisz.kolor = "poler" Then
            znacznik_4.BackColor = Color.Red
            znacznik_5.BackColor = Color.Red
            znacznik_6.BackColor = Color.Red
        End If

        ' The title joins the texts of three combo boxes from whichever form karnisz.moduł names,
        ' separated by two and then three spaces. A value matching no case leaves the title as it
        ' was.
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

    ''' <summary>
    ''' Clearing every border first keeps at most one picture highlighted, and after a refusal none
    ''' is. The refusal branch leaves uchwyt_opis_txt, the length list and karnisz.kolekcja as an
    ''' earlier accepted click set them.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox5.BorderStyle = BorderStyle.None
        PictureBox8.BorderStyle = BorderStyle.None
        PictureBox9.BorderStyle = BorderStyle.None
        ' With kolor "poler" this passes and gives the description "uchwyt ozdobny nakładany
        ' CLASSIC   poler", lengths 60, 120 and 160, and kolekcja "CLASSIC". With "inox" only the
        ' message appears.
        If karnisz.kolor = "inox" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "poler ; antico ; satyna", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            PictureBox1.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt ozdobny nakładany CLASSIC" & "   " & karnisz.kolor
            ' Items are cleared before adding so lengths from an earlier pick do not pile up. The
            ' text goes back to the placeholder so a length chosen for another handle cannot carry
            ' over to this one.
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=60")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            karnisz.kolekcja = "CLASSIC"
        End If

    End Sub

    ''' <summary>
    ''' Same flow as PictureBox1, with a plain CLASSIC description and the same three lengths.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click

        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox5.BorderStyle = BorderStyle.None
        PictureBox8.BorderStyle = BorderStyle.None
        PictureBox9.BorderStyle = BorderStyle.None
        If karnisz.kolor = "inox" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "poler ; antico ; satyna", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            PictureBox5.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt gładki nakładany CLASSIC" & "   " & karnisz.kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=60")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            karnisz.kolekcja = "CLASSIC"
        End If

    End Sub

    ''' <summary>
    ''' CLASSIC pass-through handle with five lengths from 80 to 240. The message lists the colours
    ''' in another order but still refuses only "inox".
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox5.BorderStyle = BorderStyle.None
        PictureBox8.BorderStyle = BorderStyle.None
        PictureBox9.BorderStyle = BorderStyle.None
        If karnisz.kolor = "inox" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "poler ; satyna ; antico", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            PictureBox2.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt przelotowy CLASSIC" & "   " & karnisz.kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            uchwyt_dł_ComboBox1.Items.Add("L=200")
            uchwyt_dł_ComboBox1.Items.Add("L=240")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            karnisz.kolekcja = "CLASSIC"
        End If

    End Sub

    ''' <summary>
    ''' ART-DECO handles refuse both "poler" and "inox", so only other colours reach the Else
    ''' branch, where kolekcja becomes "ART-DECO".
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click

        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox5.BorderStyle = BorderStyle.None
        PictureBox8.BorderStyle = BorderStyle.None
        PictureBox9.BorderStyle = BorderStyle.None
        If karnisz.kolor = "poler" Or karnisz.kolor = "inox" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "antico ; satyna", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            PictureBox4.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt przelotowy ART-DECO" & "   " & karnisz.kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            uchwyt_dł_ComboBox1.Items.Add("L=200")
            uchwyt_dł_ComboBox1.Items.Add("L=240")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            karnisz.kolekcja = "ART-DECO"
        End If

    End Sub

    ''' <summary>
    ''' Same colour rule as PictureBox4, but with three lengths: 60, 120 and 160.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox5.BorderStyle = BorderStyle.None
        PictureBox8.BorderStyle = BorderStyle.None
        PictureBox9.BorderStyle = BorderStyle.None
        If karnisz.kolor = "poler" Or karnisz.kolor = "inox" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "antico ; satyna", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            PictureBox3.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt nakładany gładki ART-DECO" & "   " & karnisz.kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=60")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            karnisz.kolekcja = "ART-DECO"
        End If

    End Sub

    ''' <summary>
    ''' This TECHNO handle refuses only "poler", so "inox" is accepted here. It sets the
    ''' description, five lengths from 40 to 200 and kolekcja "TECHNO", but gives no picture a
    ''' Fixed3D border.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox5.BorderStyle = BorderStyle.None
        PictureBox8.BorderStyle = BorderStyle.None
        PictureBox9.BorderStyle = BorderStyle.None
        If karnisz.kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "antico ; satyna ; inox", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            uchwyt_opis_txt.Text = "uchwyt nakładany TECHNO" & "   " & karnisz.kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=40")
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            uchwyt_dł_ComboBox1.Items.Add("L=200")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            karnisz.kolekcja = "TECHNO"
        End If

    End Sub

    ''' <summary>
    ''' Same description and colour rule as PictureBox4 but a single length, L=80. The list still
    ''' starts at the placeholder, so the user must pick that one item.
    ''' </summary>
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click

        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox5.BorderStyle = BorderStyle.None
        PictureBox8.BorderStyle = BorderStyle.None
        PictureBox9.BorderStyle = BorderStyle.None
        If karnisz.kolor = "poler" Or karnisz.kolor = "inox" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "antico ; satyna", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            PictureBox8.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt przelotowy ART-DECO" & "   " & karnisz.kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            karnisz.kolekcja = "ART-DECO"
        End If

    End Sub

    ''' <summary>
    ''' Counterpart of PictureBox2 that offers only L=80.
    ''' </summary>
    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click

        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox5.BorderStyle = BorderStyle.None
        PictureBox8.BorderStyle = BorderStyle.None
        PictureBox9.BorderStyle = BorderStyle.None
        If karnisz.kolor = "inox" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "poler ; antico ; satyna", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            PictureBox9.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt przelotowy CLASSIC" & "   " & karnisz.kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
            karnisz.kolekcja = "CLASSIC"
        End If

    End Sub

    ''' <summary>
    ''' The guard keeps the placeholder from being copied into uchwyt_dł_txt, whose text Button1
    ''' later stores in karnisz.uchwyt_dł. For example, selecting "L=120" sets uchwyt_dł_txt to
    ''' "L=120".
    ''' </summary>
    Private Sub uchwyt_dł_ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uchwyt_dł_ComboBox1.SelectedIndexChanged

        If uchwyt_dł_ComboBox1.Text = "L= ?" Then
            MsgBox("Proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            uchwyt_dł_txt.Text = uchwyt_dł_ComboBox1.Text
        End If

    End Sub

    ''' <summary>
    ''' The checks run in order: a missing description is reported before a missing length, and
    ''' nothing is stored in karnisz until both pass.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Only the picture handlers write uchwyt_opis_txt, so an empty value here means no picture
        ' click has been accepted yet.
        If uchwyt_opis_txt.Text = "" Then
            MsgBox("proszę wybrać typ uchwytu", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        ElseIf uchwyt_dł_txt.Text = "L= ?" Then
            MsgBox("proszę wybrać długość uchwytu L=", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else

            ' Both values are copied as displayed text, for example "uchwyt przelotowy CLASSIC
            ' antico" and "L=160".
            karnisz.uchwyt_opis = uchwyt_opis_txt.Text

            karnisz.uchwyt_dł = uchwyt_dł_txt.Text

            ' This form closes before the next one is shown. The code after this point reads only
            ' karnisz and the other forms.
            Me.Close()
            ' When karnisz.gięcie is not 0, no further form opens after this one closes.
            If karnisz.gięcie = 0 Then
                'tehno fi12 i fi16
                If karnisz.średnica = "ø 12" Then
                    ' Exact string comparisons on karnisz.średnica, including the "ø" sign and the
                    ' space, select at most one form. A value matching none opens nothing.
                    końcówka_techno_fi_12.Show()
                    ' The field is cleared after Show so the form opens with no end type chosen.
                    końcówka_techno_fi_12.rodzaj_końcówki_1_txt.Text = ""
                End If
                If karnisz.średnica = "ø 16" Then
                    końcówka_techno_fi_16.Show()
                    końcówka_techno_fi_16.rodzaj_końcówki_1_txt.Text = ""
                End If
                'techno fi30 lub classic proste fi20/fi30
                If karnisz.średnica = "ø 30" Then
                    końcówka_fi_30.Show()
                    końcówka_fi_30.rodzaj_końcówki_1_txt.Text = ""
                End If
                'classic fi 20
                If karnisz.średnica = "ø 20" Then
                    końcówka_fi_20.Show()
                    końcówka_fi_20.rodzaj_końcówki_1_txt.Text = ""
                End If

                'classic łuki cz2
                If karnisz.średnica = "ø 12/12" Then
                    ' Paired diameters such as "ø 12/12" open a form with two end-type fields, and
                    ' both are cleared.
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
                ' "ø 30/20" is the only listed pair with two different sizes, and it gets its own
                ' form with both fields cleared.
                If karnisz.średnica = "ø 30/20" Then
                    końcówka_fi_30_20.Show()
                    końcówka_fi_30_20.rodzaj_końcówki_1_txt.Text = ""
                    końcówka_fi_30_20.rodzaj_końcówki_2_txt.Text = ""
                End If
            End If
        End If
    End Sub

End Class
