''' <summary>
''' Lets the user pick a triple modern handle, either ceiling or wall mounted, and its length, then
''' works out how the chosen rod length is split into pieces. Clicking either picture sets the
''' description in uchwyt_opis_txt and fills the length combo with that mount's lengths. Choosing a
''' length copies it into uchwyt_dł_txt, and Button1 checks that field before going on. Button1 then
''' writes description and length into shared karnisz fields, closes this form, and branches on
''' karnisz.uchwyt_rodzaj and the rod length text in modern_40_80.ComboBox4. Each branch either
''' stores the split itself and opens an end-piece form, or hands two split options to łączniki; the
''' text "L= ?" serves throughout as the marker for no length chosen yet.
''' </summary>
Public Class uchwyt_modern_potr_m_rura_szyna

    ''' <summary>
    ''' Puts the form into its no-choice state on load: neither picture framed, no lengths listed
    ''' and the "L= ?" marker in both length fields. Button1 therefore refuses to go on until a
    ''' length has been picked after a picture click.
    ''' </summary>
    Private Sub uchwyt_modern_potr_m_rura_szyna_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None

        ' The list stays empty until a picture is clicked, so no length can be picked before a
        ' mount type.
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"

        ' Builds the title from ComboBox1, ComboBox2 and ComboBox3 of whichever form karnisz.moduł
        ' names. It puts two spaces after the first text and three after the second. A moduł value
        ' other than these four strings matches no case and leaves the title as it was.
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
    ''' Selects the ceiling mount. Both borders are cleared first so that only the clicked picture
    ''' ends up framed, whichever one was framed before.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None


        PictureBox1.BorderStyle = BorderStyle.Fixed3D

        ' karnisz.modern_text is appended to the fixed description. Button1 treats an empty
        ' uchwyt_opis_txt as no mount picked, so this assignment is what lets Button1 pass its
        ' first check.
        uchwyt_opis_txt.Text = "uchwyt sufitowy potrójny modern / rura / szyna " & karnisz.modern_text

        ' Clearing before adding stops entries from the other mount from piling up when the user
        ' switches between pictures.
        uchwyt_dł_ComboBox1.Items.Clear()

        uchwyt_dł_ComboBox1.Items.Add("L=90")
        ' The combo text is set to the marker rather than to the item, so even the single "L=90"
        ' entry has to be picked on purpose.
        uchwyt_dł_ComboBox1.Text = "L= ?"

        ' Also resets the copied length, so a length picked for the wall mount cannot carry over
        ' to the ceiling mount.
        uchwyt_dł_txt.Text = "L= ?"

    End Sub

    ''' <summary>
    ''' Selects the wall mount. It follows the same reset, frame and refill order as
    ''' PictureBox1_Click, but offers a different description and four lengths.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None

        PictureBox2.BorderStyle = BorderStyle.Fixed3D

        uchwyt_opis_txt.Text = "uchwyt ścienny potrójny modern / rura / szyna " & karnisz.modern_text

        uchwyt_dł_ComboBox1.Items.Clear()

        ' The wall mount offers 50, 80, 120 and 160, while the ceiling mount offers only 90. The
        ' items keep the "L=" prefix, and that full text is what ends up in karnisz.uchwyt_dł.
        uchwyt_dł_ComboBox1.Items.Add("L=50")
        uchwyt_dł_ComboBox1.Items.Add("L=80")
        uchwyt_dł_ComboBox1.Items.Add("L=120")
        uchwyt_dł_ComboBox1.Items.Add("L=160")
        ' Resetting to the marker means the user must pick again after every switch of mount, even
        ' if the old length is also on the new list.
        uchwyt_dł_ComboBox1.Text = "L= ?"

        uchwyt_dł_txt.Text = "L= ?"

    End Sub

    ''' <summary>
    ''' Copies the picked length into uchwyt_dł_txt, which is the field Button1 actually checks and
    ''' stores.
    ''' </summary>
    Private Sub uchwyt_dł_ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uchwyt_dł_ComboBox1.SelectedIndexChanged
        ' The marker is never a list item, so this guard keeps "L= ?" from ever being copied as a
        ' real length.
        If uchwyt_dł_ComboBox1.Text = "L= ?" Then
            MsgBox("Proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information)
            Exit Sub
        End If
        uchwyt_dł_txt.Text = uchwyt_dł_ComboBox1.Text
    End Sub

    ''' <summary>
    ''' Checks both choices, publishes them to karnisz and then decides what the next step of the
    ''' flow is, based on handle kind and rod length.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The description is only filled by a picture click, so an empty text means no mount has
        ' been chosen yet.
        If uchwyt_opis_txt.Text = "" Then
            MsgBox("proszę wybrać typ uchwytu", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' uchwyt_dł_txt holds the marker until a length is picked in the combo, and every picture
        ' click resets it to the marker.
        If uchwyt_dł_txt.Text = "L= ?" Then
            MsgBox("proszę wybrać długość uchwytu L=", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Both values are written before the rod split below, so they are already set when the
        ' next form opens.
        karnisz.uchwyt_opis = uchwyt_opis_txt.Text
        karnisz.uchwyt_dł = uchwyt_dł_txt.Text

        ' Close does not end this method: the code below still runs. Everything after this line
        ' reads only modern_40_80 and writes karnisz, łączniki and the end-piece forms, never this
        ' form's own controls.
        Me.Close()

        ' uchwyt_rodzaj picks one of three tables: 1, 2, or any value above 2. Zero or a negative
        ' value matches no case, so this form closes and nothing further opens.
        Select Case karnisz.uchwyt_rodzaj
            Case 1
                ' The rod length must match one of the strings exactly, e.g. "150" and not
                ' "150cm". Any other text matches no case: no form opens and the karnisz piece,
                ' handle and connector fields keep their earlier values.
                Select Case modern_40_80.ComboBox4.Text
                    ' A direct entry sets the piece text, the handle count and a connector count
                    ' equal to the number of pieces minus one. For example, 1 x 150cm is one
                    ' piece, so it gets 0 connectors.
                    Case "150"
                        karnisz.rura_ilość_text = "1 x 150cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        ' If modern_40_o is checked, the 40 end-piece form opens; otherwise the 80
                        ' form opens. Every direct entry in all three tables uses this same test.
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "175"
                        karnisz.rura_ilość_text = "1 x 175cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "200"
                        karnisz.rura_ilość_text = "1 x 200cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' 250 is still a single piece with no connectors, but from this length on
                    ' three handles are recorded instead of two.
                    Case "250"
                        karnisz.rura_ilość_text = "1 x 250cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' Here the user chooses between two splits. RadioButton1 pairs with Label1 and
                    ' Label2, and RadioButton2 pairs with Label3 and Label4. The second label of
                    ' each pair follows the same pieces-minus-one rule as ilość_łączników: 1 x
                    ' 300cm gives 0 and 2 x 150cm gives 1. This branch writes nothing to karnisz.
                    Case "300"
                        łączniki.RadioButton1.Text = "1 x 300cm"
                        łączniki.Label1.Text = "3"
                        łączniki.Label2.Text = "0"
                        łączniki.RadioButton2.Text = "2 x 150cm"
                        łączniki.Label3.Text = "3"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    ' 350 is not offered as a choice: it is always two equal 175cm pieces joined
                    ' by one connector.
                    Case "350"
                        karnisz.rura_ilość_text = "2 x 175cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "400"
                        karnisz.rura_ilość_text = "2 x 200cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "450"
                        ' 2 x 225cm totals 450. This entry records 1 connector for its two
                        ' pieces.
                        karnisz.rura_ilość_text = "2 x 225cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' In this table 500 gets 5 handles, while tables 2 and above give 3 for the
                    ' same 2 x 250cm split.
                    Case "500"
                        karnisz.rura_ilość_text = "2 x 250cm"
                        karnisz.ilość_uchwytów = 5
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' The first option mixes lengths: 2 x 200 + 1 x 150 = 550 in three pieces, so
                    ' its connector label is 2. The second option is two equal halves of 275 with
                    ' 1 connector.
                    Case "550"
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 150cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 275cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    ' 3 x 200cm gives 2 connectors and 2 x 300cm gives 1. Both options total 600.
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
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 325cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    ' 4 x 175 = 700 in four pieces, so its connector label is 3. The alternative
                    ' is two 350cm halves.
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
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 375cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    ' 2 x 150 + 2 x 250 = 800 in four pieces, so its connector label is 3. The
                    ' alternative is two 400cm halves.
                    Case "800"
                        łączniki.RadioButton1.Text = "2 x 150cm ; 2 x 250cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 400cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()
                    ' Both options total 850: 2 x 250 + 2 x 175 uses four pieces with 3
                    ' connectors, and 2 x 300 + 1 x 250 uses three pieces with 2 connectors.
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
                    ' In tables 1 and 2, 950 is a direct entry again. 1 x 250 + 4 x 175 = 950 in
                    ' five pieces, which gives 4 connectors.
                    Case "950"
                        karnisz.rura_ilość_text = "1 x 250cm ; 4 x 175cm"
                        karnisz.ilość_uchwytów = 7
                        karnisz.ilość_łączników = 4
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' 4 x 250 = 1000 in four pieces, giving 3 connectors. This table records 9
                    ' handles, while table 2 records 5 for the same split.
                    Case "1000"
                        karnisz.rura_ilość_text = "4 x 250cm"
                        karnisz.ilość_uchwytów = 9
                        karnisz.ilość_łączników = 3
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                End Select
            ' Table for uchwyt_rodzaj 2. It uses the same lengths, piece splits and connector
            ' counts as table 1; only some handle counts differ, such as 500, 650, 750 to 900 and
            ' 1000.
            Case 2
                Select Case modern_40_80.ComboBox4.Text
                    Case "150"
                        karnisz.rura_ilość_text = "1 x 150cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "175"
                        karnisz.rura_ilość_text = "1 x 175cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "200"
                        karnisz.rura_ilość_text = "1 x 200cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "250"
                        karnisz.rura_ilość_text = "1 x 250cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' 300 is offered as the same choice in all three tables, with identical
                    ' values.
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
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "400"
                        karnisz.rura_ilość_text = "2 x 200cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "450"
                        karnisz.rura_ilość_text = "2 x 225cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' Here the 2 x 250cm split of 500 gets 3 handles, the same as the 350 to 450
                    ' entries in this table.
                    Case "500"
                        karnisz.rura_ilość_text = "2 x 250cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' This table's second option for 550 shows 3 handles, where tables 1 and above
                    ' 2 show 5.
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
                    ' For 850 this table shows 5 and 6 handles for the two options, while the
                    ' other two tables show 7 and 7.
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
                        karnisz.ilość_uchwytów = 7
                        karnisz.ilość_łączników = 4
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' Same 4 x 250cm split and 3 connectors as table 1, but with 5 handles instead
                    ' of 9.
                    Case "1000"
                        karnisz.rura_ilość_text = "4 x 250cm"
                        karnisz.ilość_uchwytów = 5
                        karnisz.ilość_łączników = 3
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                End Select
            ' Table for any uchwyt_rodzaj above 2. Up to 900 it follows the same splits as table 2
            ' with some higher handle counts. Unlike the other two tables, it turns 950 and 1000
            ' into two-option choices as well.
            Case Is > 2
                Select Case modern_40_80.ComboBox4.Text
                    Case "150"
                        karnisz.rura_ilość_text = "1 x 150cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "175"
                        karnisz.rura_ilość_text = "1 x 175cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "200"
                        karnisz.rura_ilość_text = "1 x 200cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "250"
                        karnisz.rura_ilość_text = "1 x 250cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' The entries from 150 to 500 match table 2 exactly; the differences start at
                    ' 750.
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
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "400"
                        karnisz.rura_ilość_text = "2 x 200cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "450"
                        karnisz.rura_ilość_text = "2 x 225cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    Case "500"
                        karnisz.rura_ilość_text = "2 x 250cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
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
                    ' For 750 only the second option's handle count differs from table 2 (7
                    ' against 5).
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
                    ' 950 becomes a choice here: five pieces with 4 connectors, or 2 x 300 + 1 x
                    ' 350 = 950 in three pieces with 2 connectors.
                    Case "950"
                        łączniki.RadioButton1.Text = "1 x 250cm ; 4 x 175cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "4"
                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 350cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()
                    ' 1000 also becomes a choice: 4 x 250 in four pieces with 3 connectors and 9
                    ' handles, or 2 x 350 + 1 x 300 = 1000 in three pieces with 2 connectors and 7
                    ' handles.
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
