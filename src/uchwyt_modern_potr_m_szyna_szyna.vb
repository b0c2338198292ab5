''' <summary>
''' Form where the user picks one of four pictures and a length for it, then turns the total already
''' chosen in modern_40_80.ComboBox4 into a split text and two counts. Each picture click writes a
''' description into uchwyt_opis_txt and refills uchwyt_dł_ComboBox1 with the lengths allowed for
''' that picture. Choosing a list entry copies it into uchwyt_dł_txt. Button1 checks both text
''' boxes, copies them into uchwyt_opis and uchwyt_dł, and closes the form. Depending on
''' uchwyt_rodzaj and the ComboBox4 text, it then either stores rura_ilość_text, ilość_uchwytów and
''' ilość_łączników and opens końcówka_modern_40 or końcówka_modern_80, or fills the two options of
''' the łączniki form and shows that form. The user must pick a picture first, then a length, then
''' press Button1, because every picture click resets the length to the placeholder.
''' </summary>
Public Class uchwyt_modern_potr_m_szyna_szyna

    ''' <summary>
    ''' Puts the form back into its unselected state on load. The length list is emptied, so no
    ''' length can be chosen until a picture is clicked. Both the combo and uchwyt_dł_txt show the
    ''' placeholder "L= ?", which Button1 rejects.
    ''' </summary>
    Private Sub uchwyt_modern_potr_m_szyna_szyna_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None

        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"

        ' The title joins ComboBox1, ComboBox2 and ComboBox3 of the form named by moduł, with two
        ' and then three spaces between them. A moduł value outside these four cases leaves the
        ' title as designed.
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

    ''' <summary>
    ''' Clearing all four borders before giving the clicked picture Fixed3D means exactly one
    ''' picture looks pressed after any click, whichever one was pressed before.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox1.BorderStyle = BorderStyle.Fixed3D

        ' The description is the fixed prefix followed by modern_text. The length list is rebuilt
        ' with the single entry L=90, so a length picked for a different picture cannot carry
        ' over.
        uchwyt_opis_txt.Text = "uchwyt sufitowy potrójny modern / szyna / szyna " & modern_text : uchwyt_dł_ComboBox1.Items.Clear() : uchwyt_dł_ComboBox1.Items.Add("L=90")
        ' Resetting both the combo and uchwyt_dł_txt to the placeholder forces a fresh length
        ' choice, since Button1 stops while uchwyt_dł_txt still reads "L= ?".
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"

    End Sub

    ''' <summary>
    ''' Same selection pattern as PictureBox1_Click for the second picture, but with four lengths on
    ''' offer.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.Fixed3D
        uchwyt_opis_txt.Text = "uchwyt ścienny potrójny modern / szyna / szyna " & modern_text : uchwyt_dł_ComboBox1.Items.Clear()

        ' The entries are added in ascending order, L=50 to L=160. The entry's text, such as
        ' "L=120", is what later reaches uchwyt_dł, not a number.
        uchwyt_dł_ComboBox1.Items.Add("L=50")
        uchwyt_dł_ComboBox1.Items.Add("L=80")
        uchwyt_dł_ComboBox1.Items.Add("L=120")
        uchwyt_dł_ComboBox1.Items.Add("L=160")
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"


    End Sub

    ''' <summary>
    ''' Copies the chosen entry into uchwyt_dł_txt, the value Button1 validates and passes on. If
    ''' the combo text is still the placeholder, a message asks for a picture choice and
    ''' uchwyt_dł_txt is left as it was.
    ''' </summary>
    Private Sub uchwyt_dł_ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uchwyt_dł_ComboBox1.SelectedIndexChanged
        If uchwyt_dł_ComboBox1.Text = "L= ?" Then MsgBox("Proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information) : Exit Sub
        uchwyt_dł_txt.Text = uchwyt_dł_ComboBox1.Text
    End Sub

    ''' <summary>
    ''' Confirms the choice and then works out how the total in modern_40_80.ComboBox4 is split,
    ''' using one of three tables chosen by uchwyt_rodzaj.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The checks run in order. An empty description means no picture was clicked, and the
        ' placeholder length means no entry was chosen since the last picture click. Either case
        ' shows a message and exits with nothing stored and the form still open.
        If uchwyt_opis_txt.Text = "" Then MsgBox("proszę wybrać typ uchwytu", MsgBoxStyle.Information) : Exit Sub
        If uchwyt_dł_txt.Text = "L= ?" Then MsgBox("proszę wybrać długość uchwytu L=", MsgBoxStyle.Information) : Exit Sub
        ' Both values are stored before Close, so other forms can read them after this one is
        ' gone.
        uchwyt_opis = uchwyt_opis_txt.Text
        uchwyt_dł = uchwyt_dł_txt.Text
        ' Close does not end this method. The selection below still runs and opens the next form
        ' after this one has closed.
        Me.Close()

        ' The cases are 1, 2, and any value above 2. A value of 0 or below matches no case, so
        ' nothing beyond storing the description and length happens.
        Select Case uchwyt_rodzaj
            Case 1

                ' The total is matched as text, so only the exact strings listed below lead
                ' anywhere. Any other text falls through with nothing stored and no form shown.
                Select Case modern_40_80.ComboBox4.Text
                    ' Totals that fit in one piece store the split text and two counts directly,
                    ' all as strings. For example, "250" stores "1 x 250cm", "3" and "0".
                    Case "150"
                        rura_ilość_text = "1 x 150cm"
                        ilość_uchwytów = "2"
                        ilość_łączników = "0"

                        ' modern_40_o is read from modern_40_80 at this moment. When it is checked
                        ' the 40 form opens, otherwise the 80 form does, so every direct case
                        ' opens exactly one of the two.
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "175"
                        rura_ilość_text = "1 x 175cm"
                        ilość_uchwytów = "2"
                        ilość_łączników = "0"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "200"
                        rura_ilość_text = "1 x 200cm"
                        ilość_uchwytów = "2"
                        ilość_łączników = "0"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "250"
                        rura_ilość_text = "1 x 250cm"
                        ilość_uchwytów = "3"
                        ilość_łączników = "0"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' Totals with two possible splits store nothing here. Each łączniki option
                    ' instead gets a split text and two numbers, and that form is shown without
                    ' opening either końcówka form. For example, "300" offers 1 x 300cm with 3 and
                    ' 0, or 2 x 150cm with 3 and 1.
                    Case "300"

                        łączniki.RadioButton1.Text = "1 x 300cm" : łączniki.Label1.Text = "3" : łączniki.Label2.Text = "0"
                        łączniki.RadioButton2.Text = "2 x 150cm" : łączniki.Label3.Text = "3" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    ' Two equal pieces give ilość_łączników "1". Across all three tables, every
                    ' stored ilość_łączników and every second option number equals the piece count
                    ' minus one.
                    Case "350"
                        rura_ilość_text = "2 x 175cm"
                        ilość_uchwytów = "3"
                        ilość_łączników = "1"


                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "400"
                        rura_ilość_text = "2 x 200cm"
                        ilość_uchwytów = "3"
                        ilość_łączników = "1"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "450"
                        rura_ilość_text = "2 x 225cm"
                        ilość_uchwytów = "3"
                        ilość_łączników = "1"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' In this table, "500" stores ilość_uchwytów "5". The tables for uchwyt_rodzaj
                    ' 2 and above store "3" for the same 2 x 250cm split.
                    Case "500"
                        rura_ilość_text = "2 x 250cm"
                        ilość_uchwytów = "5"
                        ilość_łączników = "1"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' The pieces of each option add up to the selected total: 2 x 200 + 1 x 150 =
                    ' 550 and 2 x 275 = 550. The second numbers are 2 and 1, one less than the
                    ' three and two pieces.
                    Case "550"

                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 150cm" : łączniki.Label1.Text = "4" : łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 275cm" : łączniki.Label3.Text = "5" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "600"

                        łączniki.RadioButton1.Text = "3 x 200cm" : łączniki.Label1.Text = "4" : łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 300cm" : łączniki.Label3.Text = "5" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "650"

                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 250cm" : łączniki.Label1.Text = "5" : łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 325cm" : łączniki.Label3.Text = "5" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "700"

                        łączniki.RadioButton1.Text = "4 x 175cm" : łączniki.Label1.Text = "5" : łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 350cm" : łączniki.Label3.Text = "5" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "750"

                        łączniki.RadioButton1.Text = "3 x 250cm" : łączniki.Label1.Text = "7" : łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 375cm" : łączniki.Label3.Text = "5" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "800"

                        łączniki.RadioButton1.Text = "2 x 150cm ; 2 x 250cm" : łączniki.Label1.Text = "7" : łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 400cm" : łączniki.Label3.Text = "5" : łączniki.Label4.Text = "1"
                        łączniki.Show()
                    ' From 850 upward both options can be mixed splits. Here 2 x 250 + 2 x 175 and
                    ' 2 x 300 + 1 x 250 both make 850, from four and three pieces, which gives
                    ' second numbers 3 and 2.
                    Case "850"

                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 175cm" : łączniki.Label1.Text = "7" : łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 250cm" : łączniki.Label3.Text = "7" : łączniki.Label4.Text = "2"
                        łączniki.Show()

                    Case "900"

                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 200cm" : łączniki.Label1.Text = "7" : łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "3 x 300cm" : łączniki.Label3.Text = "7" : łączniki.Label4.Text = "2"
                        łączniki.Show()


                    ' In this table "950" returns to a single split stored directly. 1 x 250 + 4 x
                    ' 175 = 950 uses five pieces, so ilość_łączników is "4".
                    Case "950"
                        rura_ilość_text = "1 x 250cm ; 4 x 175cm"
                        ilość_uchwytów = "7"
                        ilość_łączników = "4"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' Four 250 cm pieces give ilość_łączników "3". This table stores
                    ' ilość_uchwytów "9", where the uchwyt_rodzaj 2 table stores "5" for the same
                    ' split.
                    Case "1000"
                        rura_ilość_text = "4 x 250cm"
                        ilość_uchwytów = "9"
                        ilość_łączników = "3"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                End Select

            ' Table for uchwyt_rodzaj 2. It has the same keys and the same split texts as the
            ' table above, and only some counts differ. For example, "500" and the second option
            ' of "550" give 3 here instead of 5.
            Case 2

                ' Same exact text match on ComboBox4 as in the first table, so unlisted totals
                ' again do nothing.
                Select Case modern_40_80.ComboBox4.Text
                    Case "150"
                        rura_ilość_text = "1 x 150cm"
                        ilość_uchwytów = "2"
                        ilość_łączników = "0"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "175"
                        rura_ilość_text = "1 x 175cm"
                        ilość_uchwytów = "2"
                        ilość_łączników = "0"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "200"
                        rura_ilość_text = "1 x 200cm"
                        ilość_uchwytów = "2"
                        ilość_łączników = "0"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "250"
                        rura_ilość_text = "1 x 250cm"
                        ilość_uchwytów = "3"
                        ilość_łączników = "0"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "300"

                        łączniki.RadioButton1.Text = "1 x 300cm" : łączniki.Label1.Text = "3" : łączniki.Label2.Text = "0"
                        łączniki.RadioButton2.Text = "2 x 150cm" : łączniki.Label3.Text = "3" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "350"
                        rura_ilość_text = "2 x 175cm"
                        ilość_uchwytów = "3"
                        ilość_łączników = "1"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "400"
                        rura_ilość_text = "2 x 200cm"
                        ilość_uchwytów = "3"
                        ilość_łączników = "1"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "450"
                        rura_ilość_text = "2 x 225cm"
                        ilość_uchwytów = "3"
                        ilość_łączników = "1"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "500"
                        rura_ilość_text = "2 x 250cm"
                        ilość_uchwytów = "3"
                        ilość_łączników = "1"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' The second option's first number is "3" here, compared with "5" in the other
                    ' two tables for 2 x 275cm.
                    Case "550"

                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 150cm" : łączniki.Label1.Text = "4" : łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 275cm" : łączniki.Label3.Text = "3" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "600"

                        łączniki.RadioButton1.Text = "3 x 200cm" : łączniki.Label1.Text = "4" : łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 300cm" : łączniki.Label3.Text = "5" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "650"

                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 250cm" : łączniki.Label1.Text = "4" : łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 325cm" : łączniki.Label3.Text = "5" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "700"

                        łączniki.RadioButton1.Text = "4 x 175cm" : łączniki.Label1.Text = "5" : łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 350cm" : łączniki.Label3.Text = "5" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "750"

                        łączniki.RadioButton1.Text = "3 x 250cm" : łączniki.Label1.Text = "5" : łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 375cm" : łączniki.Label3.Text = "5" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "800"

                        łączniki.RadioButton1.Text = "2 x 150cm ; 2 x 250cm" : łączniki.Label1.Text = "5" : łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 400cm" : łączniki.Label3.Text = "5" : łączniki.Label4.Text = "1"
                        łączniki.Show()
                    Case "850"

                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 175cm" : łączniki.Label1.Text = "5" : łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 250cm" : łączniki.Label3.Text = "6" : łączniki.Label4.Text = "2"
                        łączniki.Show()

                    Case "900"

                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 200cm" : łączniki.Label1.Text = "5" : łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "3 x 300cm" : łączniki.Label3.Text = "7" : łączniki.Label4.Text = "2"
                        łączniki.Show()

                    Case "950"
                        rura_ilość_text = "1 x 250cm ; 4 x 175cm"
                        ilość_uchwytów = "7"
                        ilość_łączników = "4"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' As in the first table, "1000" stores 4 x 250cm with ilość_łączników "3", but
                    ' ilość_uchwytów is "5".
                    Case "1000"

                        rura_ilość_text = "4 x 250cm"
                        ilość_uchwytów = "5"
                        ilość_łączników = "3"


                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If


                End Select
            ' Any uchwyt_rodzaj of 3 or more uses this table. Its split texts match the others up
            ' to "900". "950" and "1000" are the only totals where it offers two options through
            ' łączniki instead of storing one split.
            Case Is > 2

                ' Because the options are filled and shown rather than stored, rura_ilość_text and
                ' both counts keep whatever values they held before whenever a łączniki case is
                ' taken.
                Select Case modern_40_80.ComboBox4.Text
                    Case "150"
                        rura_ilość_text = "1 x 150cm"
                        ilość_uchwytów = "2"
                        ilość_łączników = "0"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "175"
                        rura_ilość_text = "1 x 175cm"
                        ilość_uchwytów = "2"
                        ilość_łączników = "0"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "200"
                        rura_ilość_text = "1 x 200cm"
                        ilość_uchwytów = "2"
                        ilość_łączników = "0"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "250"
                        rura_ilość_text = "1 x 250cm"
                        ilość_uchwytów = "3"
                        ilość_łączników = "0"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "300"

                        łączniki.RadioButton1.Text = "1 x 300cm" : łączniki.Label1.Text = "3" : łączniki.Label2.Text = "0"
                        łączniki.RadioButton2.Text = "2 x 150cm" : łączniki.Label3.Text = "3" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "350"
                        rura_ilość_text = "2 x 175cm"
                        ilość_uchwytów = "3"
                        ilość_łączników = "1"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "400"
                        rura_ilość_text = "2 x 200cm"
                        ilość_uchwytów = "3"
                        ilość_łączników = "1"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "450"
                        rura_ilość_text = "2 x 225cm"
                        ilość_uchwytów = "3"
                        ilość_łączników = "1"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "500"
                        rura_ilość_text = "2 x 250cm"
                        ilość_uchwytów = "3"
                        ilość_łączników = "1"

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "550"

                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 150cm" : łączniki.Label1.Text = "4" : łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 275cm" : łączniki.Label3.Text = "5" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "600"

                        łączniki.RadioButton1.Text = "3 x 200cm" : łączniki.Label1.Text = "4" : łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 300cm" : łączniki.Label3.Text = "5" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "650"

                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 250cm" : łączniki.Label1.Text = "4" : łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 325cm" : łączniki.Label3.Text = "5" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "700"

                        łączniki.RadioButton1.Text = "4 x 175cm" : łączniki.Label1.Text = "5" : łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 350cm" : łączniki.Label3.Text = "5" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    ' The second option's first number is "7" here, where the other two tables
                    ' give "5" for 2 x 375cm.
                    Case "750"

                        łączniki.RadioButton1.Text = "3 x 250cm" : łączniki.Label1.Text = "5" : łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 375cm" : łączniki.Label3.Text = "7" : łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "800"

                        łączniki.RadioButton1.Text = "2 x 150cm ; 2 x 250cm" : łączniki.Label1.Text = "7" : łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 400cm" : łączniki.Label3.Text = "7" : łączniki.Label4.Text = "1"
                        łączniki.Show()
                    Case "850"

                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 175cm" : łączniki.Label1.Text = "7" : łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 250cm" : łączniki.Label3.Text = "7" : łączniki.Label4.Text = "2"
                        łączniki.Show()

                    Case "900"

                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 200cm" : łączniki.Label1.Text = "7" : łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "3 x 300cm" : łączniki.Label3.Text = "7" : łączniki.Label4.Text = "2"
                        łączniki.Show()

                    ' Both options add up to 950. 1 x 250 + 4 x 175 uses five pieces, giving
                    ' second number 4. 2 x 300 + 1 x 350 uses three pieces, giving 2.
                    Case "950"

                        łączniki.RadioButton1.Text = "1 x 250cm ; 4 x 175cm" : łączniki.Label1.Text = "7" : łączniki.Label2.Text = "4"
                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 350cm" : łączniki.Label3.Text = "7" : łączniki.Label4.Text = "2"
                        łączniki.Show()

                    ' The first option repeats the four-piece split that the other tables store
                    ' directly, with 9 and 3. The second option, 2 x 350 + 1 x 300, also makes
                    ' 1000, from three pieces.
                    Case "1000"
                        łączniki.RadioButton1.Text = "4 x 250cm" : łączniki.Label1.Text = "9" : łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 350cm ; 1 x 300cm" : łączniki.Label3.Text = "7" : łączniki.Label4.Text = "2"
                        łączniki.Show()


                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Selects the third picture, which offers L=90 and L=150. It uses the same border and list
    ''' reset as the other picture handlers.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.Fixed3D
        ' modern_text is appended directly after the fixed prefix, so any separating space has to
        ' come from modern_text itself.
        uchwyt_opis_txt.Text = "uchwyt uniwersalny ścienny" & modern_text
        uchwyt_dł_ComboBox1.Items.Clear()

        uchwyt_dł_ComboBox1.Items.Add("L=90")
        uchwyt_dł_ComboBox1.Items.Add("L=150")

        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"
        ' cena_wybranego_uchwytu is set at the moment of the click, before any length is chosen.
        ' It takes whatever cena_modern_uchwyt_uniwersalny_ścienny holds at that time.
        cena_wybranego_uchwytu = cena_modern_uchwyt_uniwersalny_ścienny

    End Sub

    ''' <summary>
    ''' Selects the fourth picture with the same steps as PictureBox3_Click: the ceiling-style
    ''' prefix, the lengths L=90 and L=150, and its own price field.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.Fixed3D
        uchwyt_opis_txt.Text = "uchwyt uniwersalny sufitowy" & modern_text
        uchwyt_dł_ComboBox1.Items.Clear()

        uchwyt_dł_ComboBox1.Items.Add("L=90")
        uchwyt_dł_ComboBox1.Items.Add("L=150")

        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"
        ' Like the third picture, this picture copies its price at click time from
        ' cena_modern_uchwyt_uniwersalny_sufitowy into cena_wybranego_uchwytu.
        cena_wybranego_uchwytu = cena_modern_uchwyt_uniwersalny_sufitowy
    End Sub

End Class
