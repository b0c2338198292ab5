''' <summary>
''' Collects a type description and an "L=" value from the user, stores them in shared fields of
''' karnisz, and then works out how a selected size is split into tube pieces. On load, the title is
''' built from the three combo boxes of whichever form karnisz.moduł names, and both inputs are
''' reset to the "L= ?" placeholder. Clicking either picture box highlights it, writes the
''' description, and refills the L list. Picking an L value copies it into uchwyt_dł_txt. Button1
''' checks both inputs, saves them to karnisz, closes the form, and then looks up the size from
''' modern_40_80.ComboBox4 in a table keyed by karnisz.uchwyt_rodzaj. Sizes with one fixed split
''' write karnisz.rura_ilość_text, ilość_uchwytów and ilość_łączników and open an end form picked by
''' modern_40_80.modern_40_o, while sizes with two possible splits fill in łączniki and show it
''' instead.
''' </summary>
Public Class uchwyt_modern_pod_m_rura

    ''' <summary>
    ''' Runs each time the form loads, so every opening starts with no picture highlighted, an empty
    ''' L list and the placeholder in both L fields, whatever was chosen before.
    ''' </summary>
    Private Sub uchwyt_modern_pod_m_rura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Neither picture is highlighted until one is clicked, and uchwyt_opis_txt is not touched
        ' here, so Button1_Click still treats the type as unchosen while that box is empty.
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        uchwyt_dł_ComboBox1.Items.Clear()
        ' "L= ?" is a sentinel, not a real value: Button1_Click and the SelectedIndexChanged
        ' handler compare against this exact text, so the literal must stay identical in all three
        ' places.
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"
        ' The title joins ComboBox1, ComboBox2 and ComboBox3 of the form named by karnisz.moduł,
        ' with two spaces after the first and three after the second. Any other moduł value
        ' matches no case and leaves the title as it was.
        Select Case karnisz.moduł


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
    ''' Picks the first type. Together with PictureBox2_Click, it is one of only two places that
    ''' make uchwyt_opis_txt non-empty, which is what Button1_Click checks to see whether a type was
    ''' chosen.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        ' Both borders are cleared before the clicked one is raised, so at most one picture looks
        ' selected even after switching back and forth.
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox1.BorderStyle = BorderStyle.Fixed3D
        ' The fixed text is joined to karnisz.modern_text, and the result is what Button1_Click
        ' later copies into karnisz.uchwyt_opis.
        uchwyt_opis_txt.Text = "uchwyt sufitowy podwójny modern / rura  " + karnisz.modern_text
        ' The L list is rebuilt from scratch so that values offered for the other picture do not
        ' linger. This type offers only "L=90".
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Items.Add("L=90")
        ' Switching type resets the L value to the placeholder, so an L picked for the other type
        ' cannot be carried over and saved with this one.
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"

    End Sub

    ''' <summary>
    ''' Picks the second type and mirrors PictureBox1_Click, differing only in the description text
    ''' and the four L values it offers.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.Fixed3D
        uchwyt_opis_txt.Text = "uchwyt ścienny podwójny modern / rura  " + karnisz.modern_text
        ' Clearing first means repeated clicks do not append duplicate copies of the four values.
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Items.Add("L=50")
        uchwyt_dł_ComboBox1.Items.Add("L=80")
        uchwyt_dł_ComboBox1.Items.Add("L=120")
        uchwyt_dł_ComboBox1.Items.Add("L=160")
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"

    End Sub

    ''' <summary>
    ''' Copies the chosen L value into uchwyt_dł_txt, which is the field Button1_Click actually
    ''' reads and validates; the combo box text itself is never saved.
    ''' </summary>
    Private Sub uchwyt_dł_ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uchwyt_dł_ComboBox1.SelectedIndexChanged

        ' If the combo still shows the placeholder when this fires, no real entry is behind the
        ' text. The message asks the user to pick a type first, since the list is only filled by
        ' clicking a picture.
        If uchwyt_dł_ComboBox1.Text = "L= ?" Then
            MsgBox("Proszę wybrać rodzaj uchwytu", vbInformation)
        Else
            uchwyt_dł_txt.Text = uchwyt_dł_ComboBox1.Text
        End If

    End Sub

    ''' <summary>
    ''' Confirms the choice and then derives the tube split. The saving part runs only if both
    ''' checks pass; the lookup after it depends on state set by other forms, namely
    ''' karnisz.uchwyt_rodzaj and the two controls on modern_40_80.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' An empty description means neither picture was clicked since load. The method returns
        ' here, so karnisz is left unchanged and the form stays open.
        If uchwyt_opis_txt.Text = "" Then
            MsgBox("proszę wybrać typ uchwytu", vbInformation)
            Exit Sub
        ElseIf uchwyt_dł_txt.Text = "L= ?" Then
            MsgBox("proszę wybrać długość uchwytu L=", vbInformation)
            Exit Sub
        Else
            ' Both values are stored as text exactly as shown, for example "L=80" rather than a
            ' number.
            karnisz.uchwyt_opis = uchwyt_opis_txt.Text
            karnisz.uchwyt_dł = uchwyt_dł_txt.Text
            ' Close does not end the method, so execution carries on into the size table below
            ' after this form is closed. Moving the Exit Sub pattern here would skip the whole
            ' table.
            Me.Close()
        End If
        
        'DŁUGOŚCI KARNISZA

        Select Case karnisz.uchwyt_rodzaj


            ' Both selectors are compared as exact values: uchwyt_rodzaj as a number and
            ' ComboBox4.Text as a string such as "550". A size not listed, or an uchwyt_rodzaj of
            ' 0 or below, matches no case, so nothing is written and no further form opens.
            Case 1

                ' In each fixed-split case, the pieces listed in rura_ilość_text add up to the
                ' size. For example, 450 gives "2 x 225cm", and 950 gives 250 + 4 × 175.
                Select Case modern_40_80.ComboBox4.Text
                    ' Short sizes up to 250 use a single piece, so ilość_łączników is "0". Counts
                    ' are stored as strings, not integers.
                    Case "150"
                        karnisz.rura_ilość_text = "1 x 150cm"
                        karnisz.ilość_uchwytów = "2"
                        karnisz.ilość_łączników = "0"
                        ' The same check appears after every fixed split: if modern_40_o is
                        ' checked, końcówka_modern_40 opens; otherwise końcówka_modern_80 opens,
                        ' including when neither option is checked.
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "175"
                        karnisz.rura_ilość_text = "1 x 175cm"
                        karnisz.ilość_uchwytów = "2"
                        karnisz.ilość_łączników = "0"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "200"
                        karnisz.rura_ilość_text = "1 x 200cm"
                        karnisz.ilość_uchwytów = "2"
                        karnisz.ilość_łączników = "0"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "250"
                        karnisz.rura_ilość_text = "1 x 250cm"
                        karnisz.ilość_uchwytów = "3"
                        karnisz.ilość_łączników = "0"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' 300 has two possible splits, so karnisz is not written here. Instead, each
                    ' RadioButton of łączniki gets a split, with Label1/Label2 holding the two
                    ' counts for RadioButton1 and Label3/Label4 for RadioButton2. Here "1 x 300cm"
                    ' gets 3 and 0, and "2 x 150cm" gets 3 and 1.
                    Case "300"
                        łączniki.RadioButton1.Text = "1 x 300cm"
                        łączniki.Label1.Text = "3"
                        łączniki.Label2.Text = "0"
                        łączniki.RadioButton2.Text = "2 x 150cm"
                        łączniki.Label3.Text = "3"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    ' From 350 upward, two pieces need one join, so ilość_łączników is "1". In
                    ' these tables the second count is always the number of pieces minus one.
                    Case "350"
                        karnisz.rura_ilość_text = "2 x 175cm"
                        karnisz.ilość_uchwytów = "3"
                        karnisz.ilość_łączników = "1"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "400"
                        karnisz.rura_ilość_text = "2 x 200cm"
                        karnisz.ilość_uchwytów = "3"
                        karnisz.ilość_łączników = "1"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "450"
                        karnisz.rura_ilość_text = "2 x 225cm"
                        karnisz.ilość_uchwytów = "3"
                        karnisz.ilość_łączników = "1"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' In branch 1, 500 sets ilość_uchwytów to "5". Branches 2 and above set "3"
                    ' for the same "2 x 250cm" split, so the result depends on uchwyt_rodzaj as
                    ' well as the size.
                    Case "500"
                        karnisz.rura_ilość_text = "2 x 250cm"
                        karnisz.ilość_uchwytów = "5"
                        karnisz.ilość_łączników = "1"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' 550 offers three pieces (2 × 200 + 150) with two joins, or two pieces of 275
                    ' with one. In branch 1 the two options carry 4 and 5 for the first count.
                    Case "550"
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 150cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 275cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    ' 600 offers "3 x 200cm" with 2 joins, or "2 x 300cm" with 1. The first count
                    ' is 4 and 5 respectively.
                    Case "600"
                        łączniki.RadioButton1.Text = "3 x 200cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 300cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    ' 650 offers 2 × 200 + 250 or 2 × 325. In this branch the first count is 5 for
                    ' both, which differs from branches 2 and above where the first option has 4.
                    Case "650"
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 250cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 325cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    ' 700 offers four 175 cm pieces (3 joins) or two 350 cm pieces (1 join), with
                    ' a first count of 5 for both.
                    Case "700"
                        łączniki.RadioButton1.Text = "4 x 175cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 350cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    ' 750 offers "3 x 250cm" with a first count of 7 in this branch, against 5 in
                    ' branch 2.
                    Case "750"
                        łączniki.RadioButton1.Text = "3 x 250cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 375cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    ' 800 offers four mixed pieces (2 × 150 + 2 × 250, 3 joins) or two 400 cm
                    ' pieces (1 join), with first counts of 7 and 5 here.
                    Case "800"
                        łączniki.RadioButton1.Text = "2 x 150cm ; 2 x 250cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 400cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    ' From 850, both options have more than two pieces. Here 850 = 2 × 250 + 2 ×
                    ' 175 (3 joins) or 2 × 300 + 250 (2 joins).
                    Case "850"
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 175cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 250cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()
                    ' 900 = 2 × 250 + 2 × 200, or 3 × 300, and both options carry a first count of
                    ' 7 in this branch.
                    Case "900"
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 200cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "3 x 300cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()

                    ' In branches 1 and 2, 950 has a single fixed split of five pieces (250 + 4 ×
                    ' 175), so ilość_łączników is "4" and the end form opens directly. Branches
                    ' above 2 offer a choice through łączniki instead.
                    Case "950"
                        karnisz.rura_ilość_text = "1 x 250cm ; 4 x 175cm"
                        karnisz.ilość_uchwytów = "7"
                        karnisz.ilość_łączników = "4"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' In branch 1, 1000 is four 250 cm pieces with 3 joins and ilość_uchwytów "9".
                    ' Branch 2 uses "5" for the same split.
                    Case "1000"
                        karnisz.rura_ilość_text = "4 x 250cm"
                        karnisz.ilość_uchwytów = "9"
                        karnisz.ilość_łączników = "3"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                End Select

            ' Branch 2 has the same set of sizes as branch 1 and the same fixed or choice split
            ' for each, but several first counts differ, for example 550, 750, 800 and 1000.
            Case 2
                Select Case modern_40_80.ComboBox4.Text
                    Case "150"
                        karnisz.rura_ilość_text = "1 x 150cm"
                        karnisz.ilość_uchwytów = "2"
                        karnisz.ilość_łączników = "0"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "175"
                        karnisz.rura_ilość_text = "1 x 175cm"
                        karnisz.ilość_uchwytów = "2"
                        karnisz.ilość_łączników = "0"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "200"
                        karnisz.rura_ilość_text = "1 x 200cm"
                        karnisz.ilość_uchwytów = "2"
                        karnisz.ilość_łączników = "0"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "250"
                        karnisz.rura_ilość_text = "1 x 250cm"
                        karnisz.ilość_uchwytów = "3"
                        karnisz.ilość_łączników = "0"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "300"
                        łączniki.RadioButton1.Text = "1 x 300cm"
                        łączniki.Label1.Text = "3"
                        łączniki.Label2.Text = "0"
                        łączniki.RadioButton2.Text = "2 x 150cm"
                        łączniki.Label3.Text = "3"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "350"
                        karnisz.rura_ilość_text = "2 x 175cm"
                        karnisz.ilość_uchwytów = "3"
                        karnisz.ilość_łączników = "1"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "400"
                        karnisz.rura_ilość_text = "2 x 200cm"
                        karnisz.ilość_uchwytów = "3"
                        karnisz.ilość_łączników = "1"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "450"
                        karnisz.rura_ilość_text = "2 x 225cm"
                        karnisz.ilość_uchwytów = "3"
                        karnisz.ilość_łączników = "1"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' Here 500 gives ilość_uchwytów "3", not the "5" used in branch 1.
                    Case "500"
                        karnisz.rura_ilość_text = "2 x 250cm"
                        karnisz.ilość_uchwytów = "3"
                        karnisz.ilość_łączników = "1"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' In this branch, the two 275 cm option for 550 carries a first count of 3,
                    ' where branches 1 and above 2 use 5.
                    Case "550"
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 150cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 275cm"
                        łączniki.Label3.Text = "3"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "600"
                        łączniki.RadioButton1.Text = "3 x 200cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 300cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "650"
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 250cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 325cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "700"
                        łączniki.RadioButton1.Text = "4 x 175cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 350cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "750"
                        łączniki.RadioButton1.Text = "3 x 250cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 375cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "800"
                        łączniki.RadioButton1.Text = "2 x 150cm ; 2 x 250cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 400cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "850"
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 175cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 250cm"
                        łączniki.Label3.Text = "6"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()

                    Case "900"
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 200cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "3 x 300cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()

                    Case "950"
                        karnisz.rura_ilość_text = "1 x 250cm ; 4 x 175cm"
                        karnisz.ilość_uchwytów = "7"
                        karnisz.ilość_łączników = "4"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' Final fixed split in branch 2: four 250 cm pieces, ilość_uchwytów "5",
                    ' ilość_łączników "3".
                    Case "1000"
                        karnisz.rura_ilość_text = "4 x 250cm"
                        karnisz.ilość_uchwytów = "5"
                        karnisz.ilość_łączników = "3"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                End Select

            ' Every uchwyt_rodzaj greater than 2 shares this one table. Values such as 3 and 10
            ' therefore produce identical results.
            Case Is > 2
                ' Up to 900, this table matches the others in which sizes are fixed or offered as
                ' a choice, but 950 and 1000 also become choices. As a result, no size above 500
                ' writes karnisz directly in this branch.
                Select Case modern_40_80.ComboBox4.Text
                    Case "150"
                        karnisz.rura_ilość_text = "1 x 150cm"
                        karnisz.ilość_uchwytów = "2"
                        karnisz.ilość_łączników = "0"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "175"
                        karnisz.rura_ilość_text = "1 x 175cm"
                        karnisz.ilość_uchwytów = "2"
                        karnisz.ilość_łączników = "0"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "200"
                        karnisz.rura_ilość_text = "1 x 200cm"
                        karnisz.ilość_uchwytów = "2"
                        karnisz.ilość_łączników = "0"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "250"
                        karnisz.rura_ilość_text = "1 x 250cm"
                        karnisz.ilość_uchwytów = "3"
                        karnisz.ilość_łączników = "0"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "300"
                        łączniki.RadioButton1.Text = "1 x 300cm"
                        łączniki.Label1.Text = "3"
                        łączniki.Label2.Text = "0"
                        łączniki.RadioButton2.Text = "2 x 150cm"
                        łączniki.Label3.Text = "3"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "350"
                        karnisz.rura_ilość_text = "2 x 175cm"
                        karnisz.ilość_uchwytów = "3"
                        karnisz.ilość_łączników = "1"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "400"
                        karnisz.rura_ilość_text = "2 x 200cm"
                        karnisz.ilość_uchwytów = "3"
                        karnisz.ilość_łączników = "1"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "450"
                        karnisz.rura_ilość_text = "2 x 225cm"
                        karnisz.ilość_uchwytów = "3"
                        karnisz.ilość_łączników = "1"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' 500 is the last fixed split in this branch, with two 250 cm pieces, 3 for
                    ' ilość_uchwytów and 1 join.
                    Case "500"
                        karnisz.rura_ilość_text = "2 x 250cm"
                        karnisz.ilość_uchwytów = "3"
                        karnisz.ilość_łączników = "1"
                        If modern_40_80.modern_40_o.Checked Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case "550"
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 150cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 275cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "600"
                        łączniki.RadioButton1.Text = "3 x 200cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 300cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "650"
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 250cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 325cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "700"
                        łączniki.RadioButton1.Text = "4 x 175cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 350cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    ' Here the two 375 cm option for 750 carries a first count of 7, where
                    ' branches 1 and 2 give 5.
                    Case "750"
                        łączniki.RadioButton1.Text = "3 x 250cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 375cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "800"
                        łączniki.RadioButton1.Text = "2 x 150cm ; 2 x 250cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 400cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case "850"
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 175cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 250cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()

                    Case "900"
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 200cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "3 x 300cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()

                    ' In this branch, 950 offers the five-piece split (250 + 4 × 175, 4 joins) or
                    ' 2 × 300 + 350 (2 joins), and the user chooses in łączniki.
                    Case "950"
                        łączniki.RadioButton1.Text = "1 x 250cm ; 4 x 175cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "4"
                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 350cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()

                    ' 1000 offers four 250 cm pieces (first count 9, 3 joins) or 2 × 350 + 300
                    ' (first count 7, 2 joins). This is the last size in the table, so anything
                    ' larger matches no case.
                    Case "1000"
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
End Class
