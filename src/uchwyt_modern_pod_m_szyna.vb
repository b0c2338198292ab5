''' <summary>
''' Lets the user pick one of four holder variants by clicking pictures, choose a length L for that
''' variant from a list that depends on the picture, and then confirm. The picture handlers act like
''' a radio group: they reset all four borders and raise one, fill uchwyt_opis_txt with a
''' description plus karnisz.modern_text, and refill uchwyt_dł_ComboBox1. They also put the "L= ?"
''' sentinel back into both the combo and uchwyt_dł_txt, so a new length must be picked. Choosing a
''' list entry copies it into uchwyt_dł_txt, which Button1 checks before writing the description and
''' length into the shared karnisz fields and closing the form. Button1 then reads
''' karnisz.uchwyt_rodzaj and the text of modern_40_80.ComboBox4. From these it either stores a
''' fixed split of the length into pieces, with holder and connector counts, and opens
''' końcówka_modern_40 or końcówka_modern_80, or it hands two alternative splits to the łączniki
''' form and opens that form.
''' </summary>
Public Class uchwyt_modern_pod_m_szyna

    ''' <summary>
    ''' Resets the visible selection and the length sentinel, then builds the window caption from
    ''' three combo texts of whichever form karnisz.moduł names. Only PictureBox1 and PictureBox2
    ''' have their borders cleared here.
    ''' </summary>
    Private Sub uchwyt_modern_pod_m_szyna_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        ' Emptying the list before any picture is clicked means no length can be chosen until a
        ' variant adds its own entries.
        uchwyt_dł_ComboBox1.Items.Clear()
        ' 'L= ?' is only set as text and is never added as a list entry, so choosing from the list
        ' always replaces it with a real length.
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"

        ' The module string must match one of the four names exactly. Any other value, including
        ' an empty one, leaves the caption unchanged. Each caption joins ComboBox1, ComboBox2 and
        ' ComboBox3 with two spaces and then three, so the texts 'A', 'B' and 'C' give 'A  B   C'.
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
    ''' Selects the first variant, which offers a single length, L=90. Unlike the handlers for
    ''' PictureBox3 and PictureBox4, it does not set karnisz.cena_wybranego_uchwytu, so that field
    ''' keeps whatever value it already had.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        '////////////////////////////////////////////////////////////////////////////////////////////
        'symulacja radiobutton
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None

        ' Raising the chosen box only after clearing all four leaves exactly one raised border, so
        ' clicking different pictures never shows two selected at once.
        PictureBox1.BorderStyle = BorderStyle.Fixed3D
        '////////////////////////////////////////////////////////////////////////////////////////////
        uchwyt_opis_txt.Text = "uchwyt sufitowy podwójny modern / szyna  " & karnisz.modern_text
        ' Clearing first keeps the lengths of a previously clicked variant out of the list; the
        ' entries added below become the only choices for this variant.
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Items.Add("L=90")

        ' Both fields go back to the sentinel so that a length picked for another variant cannot
        ' be confirmed with this one; the user has to pick again from the new list.
        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"
    End Sub

    ''' <summary>
    ''' Selects the second variant, which offers four lengths from L=50 to L=160. Like PictureBox1,
    ''' it leaves the price field untouched.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        '////////////////////////////////////////////////////////////////////////////////////////////
        'symulacja radiobutton
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None

        PictureBox2.BorderStyle = BorderStyle.Fixed3D
        '////////////////////////////////////////////////////////////////////////////////////////////
        uchwyt_opis_txt.Text = "uchwyt ścienny podwójny modern / szyna  " & karnisz.modern_text
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Items.Add("L=50")
        uchwyt_dł_ComboBox1.Items.Add("L=80")
        uchwyt_dł_ComboBox1.Items.Add("L=120")
        uchwyt_dł_ComboBox1.Items.Add("L=160")

        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"
    End Sub

    ''' <summary>
    ''' Copies the chosen entry into uchwyt_dł_txt. Button1 validates and stores that field, so the
    ''' combo's own text never reaches karnisz directly.
    ''' </summary>
    Private Sub uchwyt_dł_ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uchwyt_dł_ComboBox1.SelectedIndexChanged
        ' If the event arrives while the combo text is still the sentinel, the user is told to
        ' choose a variant and uchwyt_dł_txt is left unchanged.
        If uchwyt_dł_ComboBox1.Text = "L= ?" Then
            MsgBox("Proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            uchwyt_dł_txt.Text = uchwyt_dł_ComboBox1.Text


        End If
    End Sub

    ''' <summary>
    ''' Runs when the user confirms. Both checks rely on sentinel values. uchwyt_opis_txt stays
    ''' empty until one of the four pictures is clicked. uchwyt_dł_txt holds "L= ?" until a length
    ''' is picked after the last picture click. Information + OkOnly shows an icon with an OK button
    ''' only.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Exit Sub here and in the next branch ends the handler before the karnisz fields or the
        ' Select below are reached, so a rejected click changes nothing and opens no other form.
        If uchwyt_opis_txt.Text = "" Then
            MsgBox("proszę wybrać typ uchwytu", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            Exit Sub
        ElseIf uchwyt_dł_txt.Text = "L= ?" Then
            MsgBox("proszę wybrać długość uchwytu L=", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            Exit Sub

        Else
            ' The description and the length are copied into karnisz only when both checks pass;
            ' these stored strings are what the rest of the program reads.
            karnisz.uchwyt_opis = uchwyt_opis_txt.Text
            karnisz.uchwyt_dł = uchwyt_dł_txt.Text
            ' Close does not end this handler. Execution continues past End If into the Select
            ' below, so the follow-up form is opened after this one has been asked to close.
            Me.Close()
        End If

        ' The outer Select picks a table by karnisz.uchwyt_rodzaj: 1, 2 and any value above 2 each
        ' have their own table, while 0 or a negative value matches none and nothing more happens.
        ' The inner Select keys on the exact text of modern_40_80.ComboBox4, so a text that is not
        ' one of the listed lengths also opens nothing.
        Select Case karnisz.uchwyt_rodzaj
            Case 1
                ' In every direct branch the pieces in rura_ilość_text add up to the chosen
                ' length, and ilość_łączników is the piece count minus one. For example, '2 x
                ' 225cm' is 450 in two pieces with 1 connector.
                Select Case modern_40_80.ComboBox4.Text
                    Case "150"
                        karnisz.rura_ilość_text = "1 x 150cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0

                        ' modern_40_o.Checked decides which end-piece form opens next. When it is
                        ' not checked, the 80 form is shown, so exactly one of the two opens per
                        ' direct branch.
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

                    ' A single piece of up to 200 takes 2 holders and no connector.
                    Case "200"
                        karnisz.rura_ilość_text = "1 x 200cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' 250 is the longest single piece in the direct splits, and it takes 3 holders
                    ' instead of 2.
                    Case "250"
                        karnisz.rura_ilość_text = "1 x 250cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 0

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' From 300 upward, some lengths get no fixed split. Instead, both options of
                    ' the łączniki form are filled and that form is shown; this branch sets no
                    ' karnisz count and opens no end-piece form. Each option carries a text and
                    ' two number strings, and the second number equals the piece count minus one,
                    ' so '2 x 150cm' is two pieces with '1'.
                    Case "300"

                        łączniki.RadioButton1.Text = "1 x 300cm"
                        łączniki.Label1.Text = "3"
                        łączniki.Label2.Text = "0"

                        łączniki.RadioButton2.Text = "2 x 150cm"
                        łączniki.Label3.Text = "3"
                        łączniki.Label4.Text = "1"

                        łączniki.Show()

                    ' 350 and the lengths up to 500 are again split directly into two equal
                    ' pieces. For example, 350 becomes '2 x 175cm' with 3 holders and 1 connector.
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

                    ' In this table, 500 gives 5 holders, while the tables for uchwyt_rodzaj 2 and
                    ' above give 3 for the same '2 x 250cm' split.
                    Case "500"
                        karnisz.rura_ilość_text = "2 x 250cm"
                        karnisz.ilość_uchwytów = 5
                        karnisz.ilość_łączników = 1

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' Mixed splits list two piece lengths separated by ' ; '. For example, '2 x
                    ' 200cm ; 1 x 150cm' is 400 + 150 = 550 in three pieces, hence '2' connectors.
                    Case "550"

                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 150cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"

                        łączniki.RadioButton2.Text = "2 x 275cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"

                        łączniki.Show()
                    ' '3 x 200cm' and '2 x 300cm' both make 600; the first needs '2' connectors
                    ' and the second needs '1'.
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
                    Case "700"

                        łączniki.RadioButton1.Text = "4 x 175cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"

                        łączniki.RadioButton2.Text = "2 x 350cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"

                        łączniki.Show()
                    ' Here the three-piece option gets '7' holders, while the tables for
                    ' uchwyt_rodzaj 2 and above give '5' for the same split.
                    Case "750"

                        łączniki.RadioButton1.Text = "3 x 250cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "2"

                        łączniki.RadioButton2.Text = "2 x 375cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"

                        łączniki.Show()
                    Case "800"

                        łączniki.RadioButton1.Text = "2 x 150cm ; 2 x 250cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"

                        łączniki.RadioButton2.Text = "2 x 400cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"

                        łączniki.Show()
                    ' 850 offers two mixed splits: 2 x 250 + 2 x 175 = 850 in four pieces with
                    ' '3', and 2 x 300 + 250 = 850 in three pieces with '2'.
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


                    ' In this table, 950 and 1000 return to a fixed split. '1 x 250cm ; 4 x 175cm'
                    ' is 250 + 700 = 950 in five pieces, which gives 4 connectors.
                    Case "950"
                        karnisz.rura_ilość_text = "1 x 250cm ; 4 x 175cm"
                        karnisz.ilość_uchwytów = 7
                        karnisz.ilość_łączników = 4

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
                    ' '4 x 250cm' sets 9 holders here, against 5 in the uchwyt_rodzaj 2 table.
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

            ' Same lengths and splits as the table above; only some holder counts differ. For
            ' example, 500 gives 3 here instead of 5, and the '2 x 275cm' option for 550 shows '3'
            ' instead of '5'.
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

                    ' Three holders for two 250 pieces here, where the uchwyt_rodzaj 1 table sets
                    ' 5.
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
                        karnisz.ilość_uchwytów = 7
                        karnisz.ilość_łączników = 4

                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If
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

            ' Every value above 2 shares this table. Up to 900 it uses the same splits as the
            ' other two tables. 950 and 1000 differ: they also open łączniki with two options
            ' instead of fixing one split.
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
                    ' The łączniki form is filled in place each time, so the texts and labels it
                    ' shows are those written by the last branch that ran.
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

                    ' Both 950 options add up to the length: 250 + 4 x 175 = 950 in five pieces
                    ' with '4', and 2 x 300 + 350 = 950 in three pieces with '2'.
                    Case "950"

                        łączniki.RadioButton1.Text = "1 x 250cm ; 4 x 175cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "4"

                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 350cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"

                        łączniki.Show()
                    ' Likewise, 4 x 250 = 1000 with '3' connectors, and 2 x 350 + 300 = 1000 with
                    ' '2'. The first option carries '9' holders, the same value the uchwyt_rodzaj
                    ' 1 table sets directly for this split.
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

    ''' <summary>
    ''' Selects the third variant, with lengths L=90 and L=150. It also stores this variant's price
    ''' in karnisz.cena_wybranego_uchwytu, which the first two variants do not do.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        '////////////////////////////////////////////////////////////////////////////////////////////
        'symulacja radiobutton
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None

        PictureBox3.BorderStyle = BorderStyle.Fixed3D
        '////////////////////////////////////////////////////////////////////////////////////////////
        uchwyt_opis_txt.Text = "uchwyt uniwersalny ścienny  " & karnisz.modern_text
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Items.Add("L=90")
        uchwyt_dł_ComboBox1.Items.Add("L=150")

        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"
        ' The price is copied at click time, so the field follows the last picture clicked, even
        ' if the form is later closed without confirming.
        karnisz.cena_wybranego_uchwytu = karnisz.cena_modern_uchwyt_uniwersalny_ścienny

    End Sub

    ''' <summary>
    ''' Selects the fourth variant, which has the same lengths as the third but takes its price from
    ''' cena_modern_uchwyt_uniwersalny_sufitowy.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        '////////////////////////////////////////////////////////////////////////////////////////////
        'symulacja radiobutton
        PictureBox1.BorderStyle = BorderStyle.None
        PictureBox2.BorderStyle = BorderStyle.None
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox4.BorderStyle = BorderStyle.None

        PictureBox4.BorderStyle = BorderStyle.Fixed3D
        '////////////////////////////////////////////////////////////////////////////////////////////
        uchwyt_opis_txt.Text = "uchwyt uniwersalny sufitowy  " & karnisz.modern_text
        uchwyt_dł_ComboBox1.Items.Clear()
        uchwyt_dł_ComboBox1.Items.Add("L=90")
        uchwyt_dł_ComboBox1.Items.Add("L=150")

        uchwyt_dł_ComboBox1.Text = "L= ?"
        uchwyt_dł_txt.Text = "L= ?"
        ' Clicking the third picture after this one overwrites the price again, so only the last
        ' click of the two counts.
        karnisz.cena_wybranego_uchwytu = karnisz.cena_modern_uchwyt_uniwersalny_sufitowy

    End Sub

End Class
