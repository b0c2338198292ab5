''' <summary>
''' Lets the user pick a TECHNO handle type and length, stores the choice in the shared variables
''' uchwyt_opis and uchwyt_dł, then opens the end-piece form that matches the diameter. Clicking one
''' of the two pictures highlights it, fills the description and rebuilds the length list, unless
''' kolor is "poler", which is refused. The length combo copies its pick into uchwyt_dł_txt. Button1
''' checks both fields before saving them and closing. The text "L= ?" marks a length that has not
''' been chosen yet.
''' </summary>
Public Class uchwyt_poj_rura_techno

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Both borders are cleared first, so a refused pick leaves neither picture highlighted.
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None

        ' The "poler" colour is not offered for this handle, so the handler returns before the
        ' description, the length list or kolekcja change.
        If kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If

        PictureBox1.BorderStyle = BorderStyle.Fixed3D

        uchwyt_opis_txt.Text = "uchwyt sufitowy TECHNO   " & kolor

        ' The list is rebuilt on each click so that lengths offered by the other picture do not
        ' remain.
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Items.Add("L=40")
        uchwyt_dł_ComboBox1.Items.Add("L=90")
        ' Both the combo and the text box go back to the placeholder, so after switching type
        ' Button1 asks for the length again.
        uchwyt_dł_ComboBox1.Text = "L= ?"

        uchwyt_dł_txt.Text = "L= ?"

        kolekcja = "TECHNO"



    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None

        If kolor = "poler" Then
            MsgBox("uchwyt dostępny w kolorach" & vbLf & "inox ; satyna ; antico", MsgBoxStyle.Information)
            Exit Sub
        End If


        PictureBox2.BorderStyle = BorderStyle.Fixed3D

        uchwyt_opis_txt.Text = "uchwyt TECHNO   " & kolor

        ' If either rail form shows "ø 30", the shortest length is L=50 instead of L=40; the other
        ' five lengths are the same. For example, techno_gięte showing "ø 30" gives L=50 to L=240.
        If techno_proste.ComboBox3.Text = "ø 30" Or techno_gięte.ComboBox3.Text = "ø 30" Then
            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=50")
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            uchwyt_dł_ComboBox1.Items.Add("L=200")
            uchwyt_dł_ComboBox1.Items.Add("L=240")

        Else

            uchwyt_dł_ComboBox1.Items.Clear()
            uchwyt_dł_ComboBox1.Items.Add("L=40")
            uchwyt_dł_ComboBox1.Items.Add("L=80")
            uchwyt_dł_ComboBox1.Items.Add("L=120")
            uchwyt_dł_ComboBox1.Items.Add("L=160")
            uchwyt_dł_ComboBox1.Items.Add("L=200")
            uchwyt_dł_ComboBox1.Items.Add("L=240")

        End If
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"

        kolekcja = "TECHNO"

    End Sub

    Private Sub uchwyt_dł_ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uchwyt_dł_ComboBox1.SelectedIndexChanged


        ' Keeps the placeholder from being copied into uchwyt_dł_txt as if it were a real length.
        If uchwyt_dł_ComboBox1.Text = "L= ?" Then
            MsgBox("Proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information)
            Exit Sub
        End If


        uchwyt_dł_txt.Text = uchwyt_dł_ComboBox1.Text

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' An empty description means no picture click has been accepted yet.
        If uchwyt_opis_txt.Text = "" Then
            MsgBox("proszę wybrać typ uchwytu", MsgBoxStyle.Information)
            Exit Sub
        End If

        If uchwyt_dł_txt.Text = "L= ?" Then
            MsgBox("proszę wybrać długość uchwytu L=", MsgBoxStyle.Information)
            Exit Sub
        End If


        ' kod ogólny 
        uchwyt_opis = uchwyt_opis_txt.Text
        uchwyt_dł = uchwyt_dł_txt.Text
        ' The form closes here, but the rest of this handler still runs and opens the next form.
        Me.Close()


        ' An end-piece form opens only when gięcie is 0; otherwise the choice is just stored. Each
        ' średnica string is compared with a different literal, so at most one form opens, and an
        ' unlisted diameter opens none.
        If gięcie = 0 Then

            If średnica = "ø 12" Then
                końcówka_techno_fi_12.Show()
                ' Clearing the end-type field after Show makes the end-piece form start with no
                ' end type chosen.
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
            ' 1x2 
            If średnica = "ø 12/12" Then
                ' Two-tube diameters such as "ø 12/12" use forms with two end fields, and both are
                ' cleared.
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

    Private Sub uchwyt_poj_rura_techno_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None

        ' The length list stays empty until a picture is clicked, so no length can be chosen
        ' before a type.
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Text = "L= ?"

        uchwyt_dł_txt.Text = "L= ?"

        ' This title from techno_proste is the default; it is kept only when moduł matches none of
        ' the four cases below.
        Me.Text = techno_proste.ComboBox2.Text & "  " & techno_proste.ComboBox3.Text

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
