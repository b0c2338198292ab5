''' <summary>
''' Lets the user pick one of four bracket pictures and a length for it, then hands both to the
''' shared karnisz values and works out how the total curtain-rod length is split into tubes.
''' Clicking a picture raises its border, writes its description and refills the length list.
''' Choosing a length copies it to uchwyt_dł_txt, and Button1 checks both before passing them on.
''' Button1 then reads modern_40_80.ComboBox4 and karnisz.uchwyt_rodzaj: lengths with one layout set
''' the tube text and counts directly and open an end-piece form, while lengths with two layouts
''' fill the łączniki form so the user can choose. The picture border records which bracket is
''' selected, and "L= ?" is the shared marker for no length chosen.
''' </summary>
Public Class uchwyt_modern_poj

    ''' <summary>
    ''' Resets the form so no length is chosen: the placeholder "L= ?" goes into both the combo and
    ''' the text box, the length list is emptied, and the caption is built from ComboBox1–3 of the
    ''' form named by karnisz.moduł.
    ''' </summary>
    Private Sub uchwyt_modern_poj_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PictureBox1.BorderStyle = BorderStyle.None
        Me.PictureBox2.BorderStyle = BorderStyle.None
        ' The items are cleared before Text is set, so "L= ?" is not a list item. It only shows as
        ' typed text, and Button1 later tests for that exact string.
        Me.uchwyt_dł_ComboBox1.Items.Clear()
        Me.uchwyt_dł_ComboBox1.Text = "L= ?"
        Me.uchwyt_dł_txt.Text = "L= ?"


        ' If moduł matches none of the four cases, the caption keeps its designer value. Otherwise
        ' the three combo texts are joined with two and then three spaces, e.g. "A  B   C".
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
    ''' Every picture click first clears all four borders and then raises the clicked one. After any
    ''' click exactly one picture shows Fixed3D, and Button1 relies on that to tell whether
    ''' PictureBox2 is selected.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.PictureBox1.BorderStyle = BorderStyle.None
        Me.PictureBox2.BorderStyle = BorderStyle.None
        Me.PictureBox3.BorderStyle = BorderStyle.None
        Me.PictureBox4.BorderStyle = BorderStyle.None
        Me.PictureBox1.BorderStyle = BorderStyle.Fixed3D

        ' karnisz.modern_text is appended to the description. Button1 treats a non-empty
        ' description as proof that a picture was chosen.
        Me.uchwyt_opis_txt.Text = "uchwyt sufitowy  " & karnisz.modern_text  'techno/classic

        ' Only L=90 is offered here. The list is rebuilt on each click, so lengths left over from
        ' a previously clicked picture cannot remain selectable.
        Me.uchwyt_dł_ComboBox1.Items.Clear()
        Me.uchwyt_dł_ComboBox1.Items.Add("L=90")
        Me.uchwyt_dł_ComboBox1.Text = "L= ?"

        ' The text box is reset as well, so a length picked for another bracket does not carry
        ' over and Button1 refuses until a new length is chosen.
        Me.uchwyt_dł_txt.Text = "L= ?"
        ' PictureBox1 and PictureBox2 make uchwyt_rolety_rzymskiej_o visible on modern_40_80,
        ' while PictureBox3 and PictureBox4 hide and uncheck it.
        modern_40_80.uchwyt_rolety_rzymskiej_o.Visible = True       'MODERN ROZWIĄZANIE 
    End Sub

    ''' <summary>
    ''' Same selection pattern as PictureBox1, but with four lengths. L=50 from this picture is the
    ''' only combination for which Button1 shows zaczep_rolety_zwijanej_o.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Me.PictureBox1.BorderStyle = BorderStyle.None
        Me.PictureBox2.BorderStyle = BorderStyle.None
        Me.PictureBox3.BorderStyle = BorderStyle.None
        Me.PictureBox4.BorderStyle = BorderStyle.None
        Me.PictureBox2.BorderStyle = BorderStyle.Fixed3D
        Me.uchwyt_opis_txt.Text = "uchwyt ścienny  " & karnisz.modern_text  'techno/classic

        Me.uchwyt_dł_ComboBox1.Items.Clear()
        Me.uchwyt_dł_ComboBox1.Items.Add("L=50")
        Me.uchwyt_dł_ComboBox1.Items.Add("L=80")
        Me.uchwyt_dł_ComboBox1.Items.Add("L=120")
        Me.uchwyt_dł_ComboBox1.Items.Add("L=160")
        Me.uchwyt_dł_ComboBox1.Text = "L= ?"

        Me.uchwyt_dł_txt.Text = "L= ?"
        modern_40_80.uchwyt_rolety_rzymskiej_o.Visible = True       'MODERN ROZWIĄZANIE 
    End Sub

    ''' <summary>
    ''' Copies the picked length into uchwyt_dł_txt, which is the value Button1 validates and passes
    ''' on. The guard stops the placeholder "L= ?" from being copied as if it were a length when the
    ''' event fires without a real item, and shows a prompt instead.
    ''' </summary>
    Private Sub uchwyt_dł_ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uchwyt_dł_ComboBox1.SelectedIndexChanged

        If Me.uchwyt_dł_ComboBox1.Text = "L= ?" Then

            MsgBox("Proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information)
            Exit Sub
        End If

        Me.uchwyt_dł_txt.Text = Me.uchwyt_dł_ComboBox1.Text

    End Sub

    ''' <summary>
    ''' Validates the choice, hands it to karnisz, closes the form and then works out the tube
    ''' layout. The description is checked first (no picture clicked), then the length. Either
    ''' failure shows a message and leaves the form open with nothing written.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' uchwyt_opis_txt is written only by the picture clicks, so in this code it stays empty
        ' until a picture has been chosen.
        If Me.uchwyt_opis_txt.Text = "" Then
            MsgBox("proszę wybrać typ uchwytu", MsgBoxStyle.Information)
            Exit Sub
        ElseIf Me.uchwyt_dł_txt.Text = "L= ?" Then
            MsgBox("proszę wybrać długość uchwytu L=", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Both shared values are written before Close, so they are already set for anything that
        ' reads karnisz after this form.
        karnisz.uchwyt_opis = Me.uchwyt_opis_txt.Text                'przekazanie wartości do rodzica
        karnisz.uchwyt_dł = Me.uchwyt_dł_txt.Text                      'przekazanie wartości do rodzica
        ' Close does not end this handler. The layout selection and the zaczep check below still
        ' run after the form is closed.
        Me.Close()

        ' uchwyt_rodzaj picks one of two tables, and any other value skips the layout and goes
        ' straight to the zaczep check. Inside, ComboBox4.Text is matched as a string, so an
        ' unlisted value such as "325" or an empty box sets no counts and opens no follow-up form.
        Select Case karnisz.uchwyt_rodzaj

            Case 1

                ' Lengths 150–250, 350–500, 950 and 1000 each have one fixed layout. The tube
                ' text, ilość_uchwytów and ilość_łączników are written to karnisz, and the
                ' end-piece form opens next.
                Select Case modern_40_80.ComboBox4.Text
                    ' Up to 250 cm a single tube is used: one piece, ilość_uchwytów 2 and no
                    ' connector.
                    Case ("150")
                        karnisz.rura_ilość_text = "1 x 150cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        ' modern_40_o decides between the two end-piece forms. Whenever it is
                        ' unchecked, końcówka_modern_80 opens.
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case ("175")
                        karnisz.rura_ilość_text = "1 x 175cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case ("200")
                        karnisz.rura_ilość_text = "1 x 200cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case ("250")
                        karnisz.rura_ilość_text = "1 x 250cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' 300 has two possible layouts, so the łączniki form is filled and shown
                    ' instead of writing karnisz. RadioButton1 with Label1/Label2 describes the
                    ' first option and RadioButton2 with Label3/Label4 the second. Each number
                    ' pair follows the ilość_uchwytów/ilość_łączników order, e.g. "2 x 150cm" with
                    ' 3 and 1 matches the two-tube 350 case.
                    Case ("300")
                        łączniki.RadioButton1.Text = "1 x 300cm"
                        łączniki.Label1.Text = "3"
                        łączniki.Label2.Text = "0"
                        łączniki.RadioButton2.Text = "2 x 150cm"
                        łączniki.Label3.Text = "3"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    ' From 350 to 500 the length is split into two equal tubes joined by one
                    ' connector. For example, 450 gives "2 x 225cm".
                    Case ("350")
                        karnisz.rura_ilość_text = "2 x 175cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case ("400")
                        karnisz.rura_ilość_text = "2 x 200cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case ("450")
                        karnisz.rura_ilość_text = "2 x 225cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' Under rodzaj 1, 500 sets ilość_uchwytów to 5, while the same length under
                    ' rodzaj 2 sets 3. The two tables differ in several counts, so an edit has to
                    ' go into the intended branch.
                    Case ("500")
                        karnisz.rura_ilość_text = "2 x 250cm"
                        karnisz.ilość_uchwytów = 5
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' Every length from 550 to 900 gets two alternative layouts through łączniki,
                    ' and each option's tubes add up to the selected length. For example, 2 x 200
                    ' + 1 x 150 = 550 and 2 x 275 = 550.
                    Case ("550")
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 150cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 275cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    ' The 600 entries are identical in both tables: three 200 tubes with 4 and 2,
                    ' or two 300 tubes with 5 and 1.
                    Case ("600")
                        łączniki.RadioButton1.Text = "3 x 200cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 300cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case ("650")
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 250cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 325cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case ("700")
                        łączniki.RadioButton1.Text = "4 x 175cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 350cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case ("750")
                        łączniki.RadioButton1.Text = "3 x 250cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 375cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    ' 800 offers mixed 150/250 tubes (300 + 500) with 7 and 3, or two 400 tubes
                    ' with 5 and 1.
                    Case ("800")
                        łączniki.RadioButton1.Text = "2 x 150cm ; 2 x 250cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 400cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    ' From 850 both options need more than one connector: the second option mixes
                    ' 300 and 250 tubes (600 + 250 = 850) with Label4 set to 2.
                    Case ("850")
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 175cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 250cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()

                    Case ("900")
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 200cm"
                        łączniki.Label1.Text = "7"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "3 x 300cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()

                    ' 950 returns to a single fixed layout. One 250 tube plus four 175 tubes (250
                    ' + 700 = 950) gives 7 and 4, the same in both tables.
                    Case ("950")
                        karnisz.rura_ilość_text = "1 x 250cm ; 4 x 175cm"
                        karnisz.ilość_uchwytów = 7
                        karnisz.ilość_łączników = 4
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' 1000 is four 250 tubes with 3 connectors. Here rodzaj 1 gives ilość_uchwytów
                    ' 9, against 5 under rodzaj 2.
                    Case ("1000")
                        karnisz.rura_ilość_text = "4 x 250cm"
                        karnisz.ilość_uchwytów = 9
                        karnisz.ilość_łączników = 3
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                End Select

            ' Same length keys and layout texts as rodzaj 1. Only some counts differ, for 500,
            ' 1000 and several łączniki label values.
            Case 2

                Select Case modern_40_80.ComboBox4.Text
                    Case ("150")
                        karnisz.rura_ilość_text = "1 x 150cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case ("175")
                        karnisz.rura_ilość_text = "1 x 175cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case ("200")
                        karnisz.rura_ilość_text = "1 x 200cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case ("250")
                        karnisz.rura_ilość_text = "1 x 250cm"
                        karnisz.ilość_uchwytów = 2
                        karnisz.ilość_łączników = 0
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' 300 again offers one 300 tube or two 150 tubes, with the same counts as
                    ' rodzaj 1.
                    Case ("300")
                        łączniki.RadioButton1.Text = "1 x 300cm"
                        łączniki.Label1.Text = "3"
                        łączniki.Label2.Text = "0"
                        łączniki.RadioButton2.Text = "2 x 150cm"
                        łączniki.Label3.Text = "3"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case ("350")
                        karnisz.rura_ilość_text = "2 x 175cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case ("400")
                        karnisz.rura_ilość_text = "2 x 200cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    Case ("450")
                        karnisz.rura_ilość_text = "2 x 225cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' Under rodzaj 2, 500 keeps ilość_uchwytów at 3, the same as 350–450.
                    Case ("500")
                        karnisz.rura_ilość_text = "2 x 250cm"
                        karnisz.ilość_uchwytów = 3
                        karnisz.ilość_łączników = 1
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' Here Label3 is 3 for the "2 x 275cm" option, while rodzaj 1 shows 5.
                    Case ("550")
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 150cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 275cm"
                        łączniki.Label3.Text = "3"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case ("600")
                        łączniki.RadioButton1.Text = "3 x 200cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 300cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case ("650")
                        łączniki.RadioButton1.Text = "2 x 200cm ; 1 x 250cm"
                        łączniki.Label1.Text = "4"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 325cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case ("700")
                        łączniki.RadioButton1.Text = "4 x 175cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 350cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case ("750")
                        łączniki.RadioButton1.Text = "3 x 250cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "2"
                        łączniki.RadioButton2.Text = "2 x 375cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    Case ("800")
                        łączniki.RadioButton1.Text = "2 x 150cm ; 2 x 250cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 400cm"
                        łączniki.Label3.Text = "5"
                        łączniki.Label4.Text = "1"
                        łączniki.Show()

                    ' For 850 this table shows 5 and 6 in Label1 and Label3, where rodzaj 1 shows
                    ' 7 in both.
                    Case ("850")
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 175cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "2 x 300cm ; 1 x 250cm"
                        łączniki.Label3.Text = "6"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()

                    Case ("900")
                        łączniki.RadioButton1.Text = "2 x 250cm ; 2 x 200cm"
                        łączniki.Label1.Text = "5"
                        łączniki.Label2.Text = "3"
                        łączniki.RadioButton2.Text = "3 x 300cm"
                        łączniki.Label3.Text = "7"
                        łączniki.Label4.Text = "2"
                        łączniki.Show()

                    Case ("950")
                        karnisz.rura_ilość_text = "1 x 250cm ; 4 x 175cm"
                        karnisz.ilość_uchwytów = 7
                        karnisz.ilość_łączników = 4
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                    ' Under rodzaj 2, 1000 gives ilość_uchwytów 5, with the same four-tube text
                    ' and 3 connectors.
                    Case ("1000")
                        karnisz.rura_ilość_text = "4 x 250cm"
                        karnisz.ilość_uchwytów = 5
                        karnisz.ilość_łączników = 3
                        If modern_40_80.modern_40_o.Checked = True Then
                            końcówka_modern_40.Show()
                        Else
                            końcówka_modern_80.Show()
                        End If

                End Select

        End Select
        ' Runs on every path above, including lengths that matched no case.
        ' zaczep_rolety_zwijanej_o is offered only when the wall bracket picture (PictureBox2) is
        ' raised and the length is L=50. Any other choice hides it and clears its check, so an
        ' earlier tick is not kept.
        If Me.PictureBox2.BorderStyle = Windows.Forms.BorderStyle.Fixed3D And karnisz.uchwyt_dł = "L=50" Then
            modern_40_80.zaczep_rolety_zwijanej_o.Visible = True
        Else
            modern_40_80.zaczep_rolety_zwijanej_o.Visible = False
            modern_40_80.zaczep_rolety_zwijanej_o.Checked = False
        End If


    End Sub

    ''' <summary>
    ''' Universal wall bracket with two lengths. Unlike PictureBox1 and PictureBox2, it also copies
    ''' its price field into karnisz.cena_wybranego_uchwytu.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Me.PictureBox1.BorderStyle = BorderStyle.None
        Me.PictureBox2.BorderStyle = BorderStyle.None
        Me.PictureBox3.BorderStyle = BorderStyle.None
        Me.PictureBox4.BorderStyle = BorderStyle.None
        Me.PictureBox3.BorderStyle = BorderStyle.Fixed3D
        Me.uchwyt_opis_txt.Text = "uchwyt uniwersalny ścienny  " & karnisz.modern_text  'techno/classic

        Me.uchwyt_dł_ComboBox1.Items.Clear()
        Me.uchwyt_dł_ComboBox1.Items.Add("L=90")
        Me.uchwyt_dł_ComboBox1.Items.Add("L=150")
        Me.uchwyt_dł_ComboBox1.Text = "L= ?"

        Me.uchwyt_dł_txt.Text = "L= ?"
        karnisz.cena_wybranego_uchwytu = karnisz.cena_modern_uchwyt_uniwersalny_ścienny

        ' Choosing a universal bracket hides uchwyt_rolety_rzymskiej_o and unchecks it, so an
        ' option ticked under PictureBox1 or PictureBox2 is dropped.
        modern_40_80.uchwyt_rolety_rzymskiej_o.Visible = False       'MODERN ROZWIĄZANIE 
        modern_40_80.uchwyt_rolety_rzymskiej_o.Checked = False       'MODERN ROZWIĄZANIE 

    End Sub

    ''' <summary>
    ''' Universal ceiling bracket. It matches PictureBox3 except for the description text and the
    ''' price field copied into cena_wybranego_uchwytu.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Me.PictureBox1.BorderStyle = BorderStyle.None
        Me.PictureBox2.BorderStyle = BorderStyle.None
        Me.PictureBox3.BorderStyle = BorderStyle.None
        Me.PictureBox4.BorderStyle = BorderStyle.None
        Me.PictureBox4.BorderStyle = BorderStyle.Fixed3D
        Me.uchwyt_opis_txt.Text = "uchwyt uniwersalny sufitowy  " & karnisz.modern_text  'techno/classic

        Me.uchwyt_dł_ComboBox1.Items.Clear()
        Me.uchwyt_dł_ComboBox1.Items.Add("L=90")
        Me.uchwyt_dł_ComboBox1.Items.Add("L=150")
        Me.uchwyt_dł_ComboBox1.Text = "L= ?"

        Me.uchwyt_dł_txt.Text = "L= ?"
        karnisz.cena_wybranego_uchwytu = karnisz.cena_modern_uchwyt_uniwersalny_sufitowy

        modern_40_80.uchwyt_rolety_rzymskiej_o.Visible = False       'MODERN ROZWIĄZANIE 
        modern_40_80.uchwyt_rolety_rzymskiej_o.Checked = False

    End Sub
End Class
