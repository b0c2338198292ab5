''' <summary>
''' Collects the choice of a triple handle, either ceiling or wall, and a handle length, then works
''' out how the chosen rod length is split into pieces. The form's title shows the current selection
''' from one of four calling forms, chosen by moduł. Clicking a picture box sets the handle
''' description and fills the length list. A length pick is copied into uchwyt_dł_txt, and Button1
''' validates both labels. Button1 then stores them in uchwyt_opis and uchwyt_dł and closes the
''' form. It then reads karnisz.uchwyt_rodzaj and the length in modern_40_80.ComboBox4. Depending on
''' the case, it either sets rura_ilość_text, ilość_uchwytów and ilość_łączników itself and opens an
''' end-piece form, or fills the łączniki form with two alternative layouts to choose from. A
''' picture box must be clicked before a length can be picked, because the length list stays empty
''' until then.
''' </summary>
Public Class uchwyt_modern_potr_m_rura_rura
    Private Sub uchwyt_modern_potr_m_rura_rura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Neither picture shows a highlight on opening, so the Fixed3D border set by a later click
        ' is the only sign of which handle type is chosen.
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None

        ' The list starts empty and both the combo and the confirming label hold the "L= ?"
        ' placeholder. Button1 treats that placeholder in the label as "no length chosen".
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"
        ' The title is built from the first three combo boxes of whichever form moduł names. If
        ' moduł matches none of the four cases, the title keeps its designer value.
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

    ''' <summary>
    ''' Selects the ceiling variant, which offers a single length, L=90.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        'wybor uchwytu sufitowego
        PictureBox1.BorderStyle = BorderStyle.None
        ' Both borders are cleared before this one is raised, so at most one picture is
        ' highlighted, whichever was clicked last.
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox1.BorderStyle = BorderStyle.Fixed3D

        ' This text is what Button1 checks for emptiness and later copies into uchwyt_opis.
        ' modern_text is appended as it stands.
        uchwyt_opis_txt.Text = "uchwyt sufitowy potrójny" + " modern / rura / rura " & modern_text

        ' The list is rebuilt and the length is reset on every click. Without this, a wall length
        ' such as L=160 could stay in uchwyt_dł_txt after switching to ceiling, and Button1 would
        ' accept a length the ceiling type does not offer.
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Items.Add("L=90")
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"
    End Sub

    ''' <summary>
    ''' Selects the wall variant, which offers four lengths, from L=50 to L=160.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        'wybor uchwytu ściennego
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        ' The same clear-then-raise order as the ceiling click, so switching types moves the
        ' highlight instead of leaving two.
        PictureBox2.BorderStyle = BorderStyle.Fixed3D

        uchwyt_opis_txt.Text = "uchwyt ścienny potrójny" + " modern / rura / rura " & modern_text

        ' The list is cleared before adding, so repeated clicks do not duplicate the four entries.
        ' Any length chosen for the ceiling type is dropped.
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Items.Add("L=50")
        uchwyt_dł_ComboBox1.Items.Add("L=80")
        uchwyt_dł_ComboBox1.Items.Add("L=120")
        uchwyt_dł_ComboBox1.Items.Add("L=160")
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"
    End Sub
    'label dł potwierdzenie wyboru z combo box
    Private Sub uchwyt_dł_ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uchwyt_dł_ComboBox1.SelectedIndexChanged
        ' When the combo shows the placeholder, no real length has been chosen. The message asks
        ' for the handle type first, because the list only has entries after a picture-box click.
        If uchwyt_dł_ComboBox1.Text = "L= ?" Then
            MsgBox("Proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information)
        Else
            ' The label, not the combo, is the confirmed value. Button1 reads uchwyt_dł_txt, so a
            ' length only counts once this copy has run.
            uchwyt_dł_txt.Text = uchwyt_dł_ComboBox1.Text
        End If
    End Sub
    'zatwierdź
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The type is checked before the length. With nothing chosen, only the first message
        ' appears. Both Exit Sub paths leave the form open and skip the rod layout below entirely.
        If uchwyt_opis_txt.Text = "" Then
            MsgBox("proszę wybrać typ uchwytu", MsgBoxStyle.Information)
            Exit Sub
        ElseIf uchwyt_dł_txt.Text = "L= ?" Then
            MsgBox("proszę wybrać długość uchwytu L=", MsgBoxStyle.Information)
            Exit Sub
        Else
            ' The two labels are copied out only after both checks pass. So uchwyt_opis and
            ' uchwyt_dł are never set to an empty description or to "L= ?" here.
            uchwyt_opis = uchwyt_opis_txt.Text
            uchwyt_dł = uchwyt_dł_txt.Text
            ' Close does not end this handler. The layout selection below still runs after the
            ' form is closed, using values from modern_40_80 and karnisz.
            Me.Close()
        End If


        ' Three tables follow for uchwyt_rodzaj equal to 1, equal to 2, and greater than 2. A
        ' value of 0 or below matches no branch, so no layout is set and no follow-up form opens.
        ' In every layout in all three tables, the piece lengths add up to the chosen length, for
        ' example "2 x 250cm ; 2 x 175cm" gives 500 + 350 = 850.
        Select Case karnisz.uchwyt_rodzaj
            Case 1
                'koniec 1 obw. dł od 150 do 1000 cm koniec 2
                Select Case modern_40_80.ComboBox4.Text
                    Case "150"
                        '150 -1 obwod
                        rura_ilość_text = "1 x 150cm"
                        ' In the direct branches, ilość_łączników is always the number of pieces
                        ' minus one. One 150cm piece therefore needs 0 connectors, and "4 x 175cm"
                        ' needs 3.
                        ilość_uchwytów = 2
                        ilość_łączników = 0
                        ' Once the layout is fixed, the end-piece form for the rod diameter opens.
                        ' If the modern_40_o option is checked, it is the 40 variant; any other
                        ' state opens the 80 variant.
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()


                    Case "175"
                        '175 - 1 obwod
                        rura_ilość_text = "1 x 175cm"
                        ilość_uchwytów = 2
                        ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()

                    Case "200"
                        '200 - 1 obwod
                        rura_ilość_text = "1 x 200cm"
                        ilość_uchwytów = 2
                        ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()


                    Case "250"
                        '250 - 1 obwod
                        rura_ilość_text = "1 x 250cm"
                        ilość_uchwytów = 3
                        ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()

                    ' From here on, some lengths have two possible splits. Instead of setting the
                    ' layout variables, each option's text and its two counts are written into
                    ' łączniki, and that form is shown. Label1/Label2 belong to RadioButton1, and
                    ' Label3/Label4 to RadioButton2. In each pair, the second label follows the
                    ' same pieces-minus-one rule, e.g. "2 x 150cm" carries 1.
                    Case "300"
                        '1 obw. 1 x 300cm, 2 x 150cm
                        łączniki.RadioButton1.Text = "1 x 300cm"
                        łączniki.Label1.Text = "3"
                        łączniki.Label2.Text = "0"
                        łączniki.RadioButton2.Text = "2 x 150cm"
                        łączniki.Label3.Text = "3"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    Case "350"
                        '1 obw 2 x 175 cm
                        rura_ilość_text = "2 x 175cm"
                        ilość_uchwytów = 3
                        ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                    Case "400"
                        '1 obw. 2 x 200 cm
                        rura_ilość_text = "2 x 200cm"
                        ilość_uchwytów = 3
                        ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                    ' 2 x 225 = 450. Two segments are joined by one connector.
                    Case "450"
                        '1Obw. 2 x 225 cm
                        rura_ilość_text = "2 x 225cm"
                        ilość_uchwytów = 3
                        ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                    Case "500"
                        '1Obw. 2 x 250 cm
                        rura_ilość_text = "2 x 250cm"
                        ' For uchwyt_rodzaj 1, a 500cm rod gets 5 handles. The tables for 2 and
                        ' for greater than 2 give 3 for the same length, so the three tables are
                        ' not copies and must be edited separately.
                        ilość_uchwytów = 5
                        ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                    ' The two options use a different number of pieces: three pieces (2 x 200 +
                    ' 150) with 2 in Label2, or two pieces (2 x 275) with 1 in Label4.
                    Case "550"
                        '1obwod 2 x 200cm 1 x 150cm
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 150cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 275cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    Case "600"
                        '1 Obw. 3 x 200cm
                        łączniki.RadioButton1.Text = "3 x 200cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 300cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "650"
                        '1Obw. 2 x 200cm, 1 x 250cm
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 250cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 325cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "700"
                        '1Obw. 4 x 175cm
                        łączniki.RadioButton1.Text = "4 x 175cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 350cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    Case "750"
                        '1Obw. 3 x 250cm
                        łączniki.RadioButton1.Text = "3 x 250cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 375cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    ' Four pieces in the first option give 3 in Label2. The single split 2 x 400
                    ' gives 1 in Label4.
                    Case "800"
                        '2Obwody:  2 x 150cm, 2 x 250cm
                        łączniki.RadioButton1.Text = "2 x 150cm ; 2 x 250cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 400cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "850"
                        '2Obwody: 2 x 250cm, 2 x 175cm
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 175cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 250cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()
                    Case "900"
                        '2Obwody:2 x 250cm, 2 x 200cm 
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 200cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "3 x 300cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()

                    ' For uchwyt_rodzaj 1 and 2, 950cm has only one layout, five pieces with 4
                    ' connectors. The table for greater than 2 offers a second split through
                    ' łączniki instead.
                    Case "950"
                        '1 Obw. 1 x 250cm, 4 x 175 cm
                        rura_ilość_text = "1 x 250cm ; 4 x 175cm"
                        ilość_uchwytów = 7
                        ilość_łączników = 4
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                    ' Four 250cm pieces give 3 connectors. Here the handle count is 9, while the
                    ' same layout for uchwyt_rodzaj 2 sets 5.
                    Case "1000"
                        '1 Obw. 4 x 250cm
                        rura_ilość_text = "4 x 250cm"
                        ilość_uchwytów = 9
                        ilość_łączników = 3
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                End Select
            ' This table has the same keys and piece splits as the one for 1. Only some handle
            ' counts and łączniki labels differ, e.g. Label3 is "3" for 550 here but "5" in the
            ' other two tables.
            Case 2
                'koniec 1 obw. dł od 150 do 1000 cm koniec 2
                Select Case modern_40_80.ComboBox4.Text
                    Case "150"
                        '150 -1 obwod
                        rura_ilość_text = "1 x 150cm"
                        ilość_uchwytów = 2
                        ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()


                    Case "175"
                        '175 - 1 obwod
                        rura_ilość_text = "1 x 175cm"
                        ilość_uchwytów = 2
                        ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()

                    Case "200"
                        '200 - 1 obwod
                        rura_ilość_text = "1 x 200cm"
                        ilość_uchwytów = 2
                        ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()


                    Case "250"
                        '250 - 1 obwod
                        rura_ilość_text = "1 x 250cm"
                        ilość_uchwytów = 3
                        ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()

                    Case "300"
                        '1 obw. 1 x 300cm, 2 x 150cm
                        łączniki.RadioButton1.Text = "1 x 300cm"
                        łączniki.Label1.Text = "3"
                        łączniki.Label2.Text = "0"
                        łączniki.RadioButton2.Text = "2 x 150cm"
                        łączniki.Label3.Text = "3"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "350"
                        '1 obw 2 x 175 cm
                        rura_ilość_text = "2 x 175cm"
                        ilość_uchwytów = 3
                        ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                    Case "400"
                        '1 obw. 2 x 200 cm
                        rura_ilość_text = "2 x 200cm"
                        ilość_uchwytów = 3
                        ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                    Case "450"
                        '1Obw. 2 x 225 cm
                        rura_ilość_text = "2 x 225cm"
                        ilość_uchwytów = 3
                        ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                    Case "500"
                        '1Obw. 2 x 250 cm
                        rura_ilość_text = "2 x 250cm"
                        ' For uchwyt_rodzaj 2, 500cm gets 3 handles, not the 5 used for
                        ' uchwyt_rodzaj 1.
                        ilość_uchwytów = 3
                        ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                    Case "550"
                        '1obwod 2 x 200cm 1 x 150cm
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 150cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 275cm"
                        łączniki.Label3.Text = "3"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    Case "600"
                        '1 Obw. 3 x 200cm
                        łączniki.RadioButton1.Text = "3 x 200cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 300cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "650"
                        '1Obw. 2 x 200cm, 1 x 250cm
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 250cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 325cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "700"
                        '1Obw. 4 x 175cm
                        łączniki.RadioButton1.Text = "4 x 175cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 350cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    Case "750"
                        '1Obw. 3 x 250cm
                        łączniki.RadioButton1.Text = "3 x 250cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 375cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    Case "800"
                        '2Obwody:  2 x 150cm, 2 x 250cm
                        łączniki.RadioButton1.Text = "2 x 150cm ; 2 x 250cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 400cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "850"
                        '2Obwody: 2 x 250cm, 2 x 175cm
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 175cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 250cm"
                        łączniki.Label3.Text = "6"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()
                    Case "900"
                        '2Obwody:2 x 250cm, 2 x 200cm 
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 200cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "3 x 300cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()

                    Case "950"
                        '1 Obw. 1 x 250cm, 4 x 175 cm
                        rura_ilość_text = "1 x 250cm ; 4 x 175cm"
                        ilość_uchwytów = 7
                        ilość_łączników = 4
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                    Case "1000"
                        '1 Obw. 4 x 250cm
                        rura_ilość_text = "4 x 250cm"
                        ' Four 250cm pieces get 5 handles for uchwyt_rodzaj 2. The connector count
                        ' stays at 3, because it depends only on the number of pieces.
                        ilość_uchwytów = 5
                        ilość_łączników = 3
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                End Select
            ' Covers every uchwyt_rodzaj above 2 with one table. A value of 3 and a value of 10
            ' give identical layouts.
            Case Is > 2
                'koniec 1 obw. dł od 150 do 1000 cm koniec 2
                Select Case modern_40_80.ComboBox4.Text
                    Case "150"
                        '150 -1 obwod
                        rura_ilość_text = "1 x 150cm"
                        ilość_uchwytów = 2
                        ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()


                    Case "175"
                        '175 - 1 obwod
                        rura_ilość_text = "1 x 175cm"
                        ilość_uchwytów = 2
                        ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()

                    Case "200"
                        '200 - 1 obwod
                        rura_ilość_text = "1 x 200cm"
                        ilość_uchwytów = 2
                        ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()


                    Case "250"
                        '250 - 1 obwod
                        rura_ilość_text = "1 x 250cm"
                        ilość_uchwytów = 3
                        ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()

                    Case "300"
                        '1 obw. 1 x 300cm, 2 x 150cm
                        łączniki.RadioButton1.Text = "1 x 300cm"
                        łączniki.Label1.Text = "3"
                        łączniki.Label2.Text = "0"
                        łączniki.RadioButton2.Text = "2 x 150cm"
                        łączniki.Label3.Text = "3"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    Case "350"
                        '1 obw 2 x 175 cm

                        rura_ilość_text = "2 x 175cm"
                        ilość_uchwytów = 3
                        ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                    Case "400"
                        '1 obw. 2 x 200 cm
                        rura_ilość_text = "2 x 200cm"
                        ilość_uchwytów = 3
                        ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                    Case "450"
                        '1Obw. 2 x 225 cm
                        rura_ilość_text = "2 x 225cm"
                        ilość_uchwytów = 3
                        ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                    Case "500"
                        '1Obw. 2 x 250 cm
                        rura_ilość_text = "2 x 250cm"
                        ilość_uchwytów = 3
                        ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then końcówka_modern_40.Show() Else końcówka_modern_80.Show()
                    Case "550"
                        '1obwod 2 x 200cm 1 x 150cm
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 150cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 275cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    Case "600"
                        '1 Obw. 3 x 200cm
                        łączniki.RadioButton1.Text = "3 x 200cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 300cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "650"
                        '1Obw. 2 x 200cm, 1 x 250cm
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 250cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 325cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "700"
                        '1Obw. 4 x 175cm
                        łączniki.RadioButton1.Text = "4 x 175cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 350cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    Case "750"
                        '1Obw. 3 x 250cm
                        łączniki.RadioButton1.Text = "3 x 250cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 375cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    Case "800"
                        '2Obwody:  2 x 150cm, 2 x 250cm
                        łączniki.RadioButton1.Text = "2 x 150cm ; 2 x 250cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 400cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "850"
                        '2Obwody: 2 x 250cm, 2 x 175cm
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 175cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 250cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()
                    Case "900"
                        '2Obwody:2 x 250cm, 2 x 200cm 
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 200cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "3 x 300cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()
                    ' Unlike the other two tables, 950cm here sets no layout variables directly.
                    ' It offers five pieces (250 + 4 x 175, 4 connectors) or three pieces (2 x 300
                    ' + 350, 2 connectors) through łączniki.
                    Case "950"
                        '1Obw. 1 x 250cm, 4 x 175cm 
                        łączniki.RadioButton1.Text = "1 x 250cm ; 4 x 175cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "4"
                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 350cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()
                    ' 1000cm also goes through łączniki in this table. The options are four 250cm
                    ' pieces (3 connectors) or three pieces summing 700 + 300 (2 connectors).
                    Case "1000"
                        '1 Obw. 4 x 250cm
                        łączniki.RadioButton1.Text = "4 x 250cm"
                        łączniki.Label1.Text = "9"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 350cm ; 1 x 300cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()
                End Select

        End Select
    End Sub

    ''' <summary>
    ''' This click handler and the next one set a universal handle description and offer L=90 and
    ''' L=150. Unlike the two triple-handle clicks, neither raises a border after clearing both, so
    ''' no picture shows as selected.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs)
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None


        ' The description is joined straight to modern_text without the " modern / rura / rura "
        ' part used by the triple handles. Because it is non-empty, Button1's type check passes
        ' after this click.
        uchwyt_opis_txt.Text = "uchwyt uniwersalny ścienny" & modern_text

        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Items.Add("L=90")
        uchwyt_dł_ComboBox1.Items.Add("L=150")
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"
        ' The price is set when the type is picked, before any length is chosen. A later length
        ' pick therefore does not change cena_wybranego_uchwytu.
        cena_wybranego_uchwytu = cena_modern_uchwyt_uniwersalny_ścienny


    End Sub

    ''' <summary>
    ''' The ceiling counterpart of the handler above. It uses the same length list and resets, and
    ''' differs only in the description text and the price source.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs)
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None



        uchwyt_opis_txt.Text = "uchwyt uniwersalny sufitowy" & modern_text

        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Items.Add("L=90")
        uchwyt_dł_ComboBox1.Items.Add("L=150")
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"
        ' The handlers shown for PictureBox3 and PictureBox4 assign cena_wybranego_uchwytu. The
        ' triple-handle clicks leave it as it was.
        cena_wybranego_uchwytu = cena_modern_uchwyt_uniwersalny_sufitowy
    End Sub
End Class
