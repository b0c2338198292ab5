''' <summary>
''' Lets the user pick one of four QUADRO handle types by clicking pictures, then choose a length
''' for that type. The choices are saved into the shared `karnisz` state before moving on to the
''' `końcówka_quadro_20_20` form. Each picture click clears all highlights, checks `karnisz.kolor`
''' and, when that colour is allowed, highlights the clicked picture. It then writes the description
''' and refills the length list. The length combo feeds `uchwyt_dł_txt`, and `Button1` reads both
''' text fields as the record of what was chosen. `"L= ?"` is the placeholder meaning "no length
''' yet", and every step tests against that exact string.
''' </summary>
Public Class uchwyt_quadro_pod
    Private Sub uchwyt_quadro_pod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Starts with no picture highlighted and an empty length list, so a handle type has to be
        ' clicked before any length can be picked.
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"

        ' The title repeats the three combo selections of whichever form `karnisz.moduł` names.
        ' For any other value no case matches and the title keeps its designer text.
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
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        ' With colour "poler" this handle is refused: only the message shows and no picture stays
        ' highlighted. The description and length fields keep whatever they held before.
        If karnisz.kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; antico ; satyna", MsgBoxStyle.Information)
        Else
            PictureBox1.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt QUADRO   " & karnisz.kolor
            ' The old lengths are cleared and the placeholder is reset, so a length chosen for a
            ' previous handle type cannot carry over to this one.
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
        End If
    End Sub

    ''' <summary>
    ''' Same flow as `PictureBox1_Click`, but with the ornamental description and the same three
    ''' lengths.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        If karnisz.kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; satyna ; antico", MsgBoxStyle.Information)
        Else
            PictureBox2.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt ozdobny QUADRO   " & karnisz.kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
        End If
    End Sub

    ''' <summary>
    ''' Ceiling handle: only one length, L=80, is offered.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        If karnisz.kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; antico ; satyna", MsgBoxStyle.Information)
        Else
            PictureBox4.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt sufitowy QUADRO   " & karnisz.kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
        End If
    End Sub

    ''' <summary>
    ''' Matches `PictureBox4_Click` exactly, including the description text, so both pictures save
    ''' the same `uchwyt_opis`.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        If karnisz.kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; antico ; satyna", MsgBoxStyle.Information)
        Else
            PictureBox3.BorderStyle = BorderStyle.Fixed3D
            uchwyt_opis_txt.Text = "uchwyt sufitowy QUADRO   " & karnisz.kolor
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Text = "L= ?"
            uchwyt_dł_txt.Text = "L= ?"
        End If
    End Sub

    Private Sub uchwyt_dł_ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uchwyt_dł_ComboBox1.SelectedIndexChanged
        ' Guards against the placeholder text being taken as a length. Any real item is copied
        ' into `uchwyt_dł_txt`, which is the field `Button1` checks.
        If uchwyt_dł_ComboBox1.Text = "L= ?" Then
            MsgBox("Proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information)
        Else
            uchwyt_dł_txt.Text = uchwyt_dł_ComboBox1.Text
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The description is tested first, since it is empty only until a picture click succeeds.
        ' The length is checked only after a handle type exists.
        If uchwyt_opis_txt.Text = "" Then
            MsgBox("proszę wybrać typ uchwytu", MsgBoxStyle.Information)
        ElseIf uchwyt_dł_txt.Text = "L= ?" Then
            MsgBox("proszę wybrać długość uchwytu L=", MsgBoxStyle.Information)
        Else
            ' The values are stored in the shared `karnisz` fields before this form closes,
            ' because the next form is shown straight afterwards.
            karnisz.uchwyt_opis = uchwyt_opis_txt.Text
            karnisz.uchwyt_dł = uchwyt_dł_txt.Text
            Me.Close()
            ' The end-cap form is shown, and then both of its end-type fields are cleared so it
            ' starts with no end selected.
            końcówka_quadro_20_20.Show()
            końcówka_quadro_20_20.rodzaj_końcówki_1_txt.Text = ""
            końcówka_quadro_20_20.rodzaj_końcówki_2_txt.Text = ""
        End If

    End Sub
End Class
