''' <summary>
''' Lets the user pick one of four QUADRO handle variants by clicking a picture, then a length, and
''' passes both on. On load, all picture borders are cleared, both length fields get the "L= ?"
''' placeholder, and the title is built from three combo boxes on the form that moduł names. Each
''' picture click clears every border and rejects the "poler" finish with a message; otherwise it
''' highlights that picture, writes a description including kolor, and refills the length list.
''' Button1 checks for both choices, stores them in uchwyt_opis and uchwyt_dł, closes this form and
''' opens końcówka_quadro_20.
''' </summary>
Public Class uchwyt_quadro_poj

    Private Sub uchwyt_quadro_poj_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' BorderStyle 0 is None, so no variant starts highlighted.
        PictureBox1.BorderStyle = 0
        PictureBox2.BorderStyle = 0
        PictureBox3.BorderStyle = 0
        PictureBox4.BorderStyle = 0

        uchwyt_dł_ComboBox1.Items.Clear()

        ' "L= ?" marks that no length has been chosen; the length handler and Button1 both test
        ' for it.
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"

        ' The title joins the three texts with two and then three spaces; if moduł matches no
        ' case, the title is left unchanged.
        Select Case moduł

            Case "techno_gięte"
                Me.Text = techno_gięte.ComboBox1.Text + "  " + techno_gięte.ComboBox2.Text + "   " + techno_gięte.ComboBox3.Text

            Case "techno_proste"
                Me.Text = techno_proste.ComboBox1.Text + "  " + techno_proste.ComboBox2.Text + "   " + techno_proste.ComboBox3.Text

            Case "classic_artdeco_gięte"
                Me.Text = classic_artdeco_gięte.ComboBox1.Text + "  " + classic_artdeco_gięte.ComboBox2.Text + "   " + classic_artdeco_gięte.ComboBox3.Text

            Case "classic_artdeco_proste"
                Me.Text = classic_artdeco_proste.ComboBox1.Text + "  " + classic_artdeco_proste.ComboBox2.Text + "   " + classic_artdeco_proste.ComboBox3.Text

        End Select

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        PictureBox1.BorderStyle = 0
        PictureBox2.BorderStyle = 0
        PictureBox3.BorderStyle = 0
        PictureBox4.BorderStyle = 0
        ' For "poler", nothing is highlighted, but the previous description and length remain in
        ' their fields.
        If kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; antico ; satyna", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            PictureBox1.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt QUADRO   " + kolor
            ' The list is cleared before adding, so repeated clicks do not duplicate entries.
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            uchwyt_dł_ComboBox1.Items.Add("L=200")
            ' The placeholder is restored so that a length picked for another variant cannot carry
            ' over.
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
        End If

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        PictureBox1.BorderStyle = 0
        PictureBox2.BorderStyle = 0
        PictureBox3.BorderStyle = 0
        PictureBox4.BorderStyle = 0
        If kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; satyna ; antico", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            PictureBox2.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt ozdobny QUADRO   " + kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            uchwyt_dł_ComboBox1.Items.Add("L=200")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
        End If

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        PictureBox1.BorderStyle = 0
        PictureBox2.BorderStyle = 0
        PictureBox3.BorderStyle = 0
        PictureBox4.BorderStyle = 0
        If kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; antico ; satyna", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            PictureBox4.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt sufitowy QUADRO   " + kolor
            ' This variant offers only L=80.
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
        End If

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        PictureBox1.BorderStyle = 0
        PictureBox2.BorderStyle = 0
        PictureBox3.BorderStyle = 0
        PictureBox4.BorderStyle = 0
        If kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; antico ; satyna", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            PictureBox3.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt sufitowy QUADRO   " + kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
        End If

    End Sub

    ''' <summary>
    ''' The combo text is mirrored into uchwyt_dł_txt, which is the field Button1 reads.
    ''' </summary>
    Private Sub uchwyt_dł_ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uchwyt_dł_ComboBox1.SelectedIndexChanged
        If uchwyt_dł_ComboBox1.Text = "L= ?" Then
            MsgBox("Proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            uchwyt_dł_txt.Text = uchwyt_dł_ComboBox1.Text
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' An empty description means no variant has been accepted by a picture click.
        If uchwyt_opis_txt.Text = "" Then

            MsgBox("proszę wybrać typ uchwytu", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)

        Else

            If uchwyt_dł_txt.Text = "L= ?" Then

                MsgBox("proszę wybrać długość uchwytu L=", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)

            Else

                ' The choices are copied into shared variables before the form closes. The next
                ' form is then shown, with its rodzaj_końcówki_1_txt emptied.
                uchwyt_opis = uchwyt_opis_txt.Text
                uchwyt_dł = uchwyt_dł_txt.Text
                Me.Close()
                końcówka_quadro_20.Show()
                końcówka_quadro_20.rodzaj_końcówki_1_txt.Text = ""

            End If

        End If

    End Sub

End Class
