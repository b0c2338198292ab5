' Lets the user pick one end piece from a panel of 33 controls, k1 to k33, and passes the choice
' back to the form that the shared variable moduł names. Clicking a kN control removes the border
' from every k control, gives its own a Fixed3D border, and writes the piece name and unit price
' into the shared końcówka_1 and końcówka_1_cena. Some click handlers first refuse the piece
' because of the current kolor, moduł or uchwyt_rodzaj. On load the form clears any earlier choice
' and paints the matching z markers red for pieces the current settings rule out. Timer1 keeps a
' summary label in step with the shared choice. Button2 writes the name, a quantity of 2 and the
' doubled price into the target form and then closes this form, so kolor, moduł, uchwyt_rodzaj,
' bieg_1 and fi_1 must be set before this form is shown.
Partial Public Class końcówka_fi_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Confirms the selection by writing it into the form chosen by moduł, always as a set of two
    ''' pieces. It reads only the shared końcówka_1 and końcówka_1_cena values, which a kN click
    ''' handler fills, so what the user sees highlighted on this form does not matter here.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Load resets końcówka_1 to an empty string, so this guard stops confirmation until some
        ' kN handler has accepted a piece. A refused click, such as k1 when kolor is "poler",
        ' leaves the name empty and the guard still fires.
        If końcówka_1 = "" Then MsgBox("Proszę wybrać rodzaj końcówki", MsgBoxStyle.Information) : Exit Sub

        ' The four cases share the same text box names on different forms, so a new module needs
        ' its own case with the same three assignments. If moduł matches none of them, nothing is
        ' written and this form stays open.
        Select Case moduł
            Case "techno_gięte"
                ' Writes the piece name exactly as stored, so any trailing space in końcówka_1 (k8
                ' stores "kula ") also appears in the target text box.
                techno_gięte.końcówka_1_txt.Text = końcówka_1
                ' The quantity is fixed as the text "2" and is not derived from any input. That
                ' matches the doubled price on the next line and the "2szt." suffix that Timer1
                ' shows.
                techno_gięte.końcówka_1_ilość_txt.Text = "2"
                ' Price for the pair: the unit price times 2, converted implicitly to the text
                ' box's string. For example, walec at 15 gives "30". Because conversion is
                ' implicit, k1's text price "15" also multiplies to 30.
                techno_gięte.końcówka_1_cena_txt.Text = końcówka_1_cena * 2
                ' Closes only after the target form has been filled, so the user returns with the
                ' three fields already set.
                Me.Close()

            ' Same three writes as the first case, aimed at the text boxes of the techno_proste
            ' form.
            Case "techno_proste"
                techno_proste.końcówka_1_txt.Text = końcówka_1
                techno_proste.końcówka_1_ilość_txt.Text = "2"
                techno_proste.końcówka_1_cena_txt.Text = końcówka_1_cena * 2
                Me.Close()

            ' Same three writes as the first case, aimed at the classic_artdeco_proste form.
            Case "classic_artdeco_proste"
                classic_artdeco_proste.końcówka_1_txt.Text = końcówka_1
                classic_artdeco_proste.końcówka_1_ilość_txt.Text = "2"
                classic_artdeco_proste.końcówka_1_cena_txt.Text = końcówka_1_cena * 2
                Me.Close()

            ' Same three writes as the first case, aimed at the classic_artdeco_gięte form.
            Case "classic_artdeco_gięte"
                classic_artdeco_gięte.końcówka_1_txt.Text = końcówka_1
                classic_artdeco_gięte.końcówka_1_ilość_txt.Text = "2"
                classic_artdeco_gięte.końcówka_1_cena_txt.Text = końcówka_1_cena * 2
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Polls the shared choice on each tick rather than being updated by the click handlers, so the
    ''' label can lag behind a click by up to one timer interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Builds the summary from the doubled price. For example, półkula at 40 shows "półkula  80
        ' zł/kpl. 2szt.". While końcówka_1 is empty the label is left alone, which is why Load
        ' clears it explicitly.
        If końcówka_1 <> "" Then rodzaj_końcówki_1_txt.Text = końcówka_1 & "  " & końcówka_1_cena * 2 & "  " & "zł/kpl. 2szt."
    End Sub

    ''' <summary>
    ''' Selects the first piece, but only when neither kolor nor uchwyt_rodzaj excludes it. These
    ''' are the same two conditions under which Load paints z1 red.
    ''' </summary>
    Private Sub k1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k1.Click
        ' The kolor check comes first. When both conditions hold, the user sees only the colour
        ' message and the selection is left unchanged.
        If kolor = "poler" Then MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information) : Exit Sub
        ' A uchwyt_rodzaj of 2 also paints z1 red on load. Here it blocks the selection before any
        ' border or shared value changes.
        If uchwyt_rodzaj = 2 Then MsgBox("dostępne na rurę", MsgBoxStyle.Information) : Exit Sub

        ' Clears all 33 borders before raising the chosen one, so only one k control looks
        ' selected. A new k control has to be added to this list in every handler.
        k1.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.None
        k8.BorderStyle = Windows.Forms.BorderStyle.None
        k9.BorderStyle = Windows.Forms.BorderStyle.None
        k10.BorderStyle = Windows.Forms.BorderStyle.None
        k11.BorderStyle = Windows.Forms.BorderStyle.None
        k12.BorderStyle = Windows.Forms.BorderStyle.None
        k13.BorderStyle = Windows.Forms.BorderStyle.None
        k14.BorderStyle = Windows.Forms.BorderStyle.None
        k15.BorderStyle = Windows.Forms.BorderStyle.None
        k16.BorderStyle = Windows.Forms.BorderStyle.None
        k17.BorderStyle = Windows.Forms.BorderStyle.None
        k18.BorderStyle = Windows.Forms.BorderStyle.None
        k19.BorderStyle = Windows.Forms.BorderStyle.None
        k20.BorderStyle = Windows.Forms.BorderStyle.None
        k21.BorderStyle = Windows.Forms.BorderStyle.None
        k22.BorderStyle = Windows.Forms.BorderStyle.None
        k23.BorderStyle = Windows.Forms.BorderStyle.None
        k24.BorderStyle = Windows.Forms.BorderStyle.None
        k25.BorderStyle = Windows.Forms.BorderStyle.None
        k26.BorderStyle = Windows.Forms.BorderStyle.None
        k27.BorderStyle = Windows.Forms.BorderStyle.None
        k28.BorderStyle = Windows.Forms.BorderStyle.None
        k29.BorderStyle = Windows.Forms.BorderStyle.None
        k30.BorderStyle = Windows.Forms.BorderStyle.None
        k31.BorderStyle = Windows.Forms.BorderStyle.None
        k32.BorderStyle = Windows.Forms.BorderStyle.None
        k33.BorderStyle = Windows.Forms.BorderStyle.None

        ' Raised only after the reset above. Reversing the order would wipe out this border again.
        k1.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        ' The name written here is what Timer1 shows and what Button2 copies into the target form.
        końcówka_1 = "zaślepka"
        ' Stored as the text "15", while the other handlers store numbers. The doubling in Timer1
        ' and Button2 converts it implicitly, so the pair price still comes to 30.
        końcówka_1_cena = "15"
        Exit Sub

    End Sub

    ''' <summary>
    ''' Runs each time the form opens. It clears the previous choice and marks unavailable pieces
    ''' from the shared settings.
    ''' </summary>
    Private Sub końcówka_fi_20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The window title shows the current colour, so the user can see which colour the red
        ' markers refer to.
        Me.Text = kolor
        ' The label is cleared here because Timer1 does not touch it while the name is empty.
        rodzaj_końcówki_1_txt.Text = ""
        ' Without this reset a name left from an earlier visit would pass Button2's guard and be
        ' written again without a new click.
        końcówka_1 = ""

        ' Heads the group with bieg_1 and fi_1 joined by a space, both read from shared state.
        GroupBox3.Text = bieg_1 & " " & fi_1

        ' kolor ------------------------------------------------------------------------------------
        If kolor = "poler" Then
            ' Paints markers red for the "poler" colour. Of the click handlers shown, k1 and k7
            ' refuse their pieces in this case; the other red markers are visual only here.
            z1.BackColor = Color.Red
            z7.BackColor = Color.Red
            z9.BackColor = Color.Red
            z10.BackColor = Color.Red
            z15.BackColor = Color.Red
            z16.BackColor = Color.Red
            z22.BackColor = Color.Red
            z23.BackColor = Color.Red
            z26.BackColor = Color.Red
            z27.BackColor = Color.Red
            z28.BackColor = Color.Red
            z29.BackColor = Color.Red
            z30.BackColor = Color.Red
            z31.BackColor = Color.Red
            z33.BackColor = Color.Red
        End If
        ' -------------------------------------------------------------------------------------------

        ' rodzaj karnisza ---------------------------------------------------------------------------
        If moduł = "techno_proste" Then
            ' For techno_proste, z7 is red and k7 refuses with a message. The other markers in
            ' this block have no matching check among the handlers shown.
            z7.BackColor = Color.Red
            z14.BackColor = Color.Red
            z21.BackColor = Color.Red
            z32.BackColor = Color.Red
            z33.BackColor = Color.Red
        End If
        ' -------------------------------------------------------------------------------------------

        ' rodzaj uchwytu ------------------------------------------------------------------------------------
        If uchwyt_rodzaj = 2 Then
            ' Matches k1's check on uchwyt_rodzaj = 2, so the red z1 and the refusal stay
            ' consistent.
            z1.BackColor = Color.Red
        End If
        ' -------------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' Selects piece k2 with no availability checks. It follows the same reset-then-raise pattern
    ''' as k1.
    ''' </summary>
    Private Sub k2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2.Click
        ' Same 33-control border reset as in k1.
        k1.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.None
        k8.BorderStyle = Windows.Forms.BorderStyle.None
        k9.BorderStyle = Windows.Forms.BorderStyle.None
        k10.BorderStyle = Windows.Forms.BorderStyle.None
        k11.BorderStyle = Windows.Forms.BorderStyle.None
        k12.BorderStyle = Windows.Forms.BorderStyle.None
        k13.BorderStyle = Windows.Forms.BorderStyle.None
        k14.BorderStyle = Windows.Forms.BorderStyle.None
        k15.BorderStyle = Windows.Forms.BorderStyle.None
        k16.BorderStyle = Windows.Forms.BorderStyle.None
        k17.BorderStyle = Windows.Forms.BorderStyle.None
        k18.BorderStyle = Windows.Forms.BorderStyle.None
        k19.BorderStyle = Windows.Forms.BorderStyle.None
        k20.BorderStyle = Windows.Forms.BorderStyle.None
        k21.BorderStyle = Windows.Forms.BorderStyle.None
        k22.BorderStyle = Windows.Forms.BorderStyle.None
        k23.BorderStyle = Windows.Forms.BorderStyle.None
        k24.BorderStyle = Windows.Forms.BorderStyle.None
        k25.BorderStyle = Windows.Forms.BorderStyle.None
        k26.BorderStyle = Windows.Forms.BorderStyle.None
        k27.BorderStyle = Windows.Forms.BorderStyle.None
        k28.BorderStyle = Windows.Forms.BorderStyle.None
        k29.BorderStyle = Windows.Forms.BorderStyle.None
        k30.BorderStyle = Windows.Forms.BorderStyle.None
        k31.BorderStyle = Windows.Forms.BorderStyle.None
        k32.BorderStyle = Windows.Forms.BorderStyle.None
        k33.BorderStyle = Windows.Forms.BorderStyle.None

        ' Marks k2 as the only selected control.
        k2.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        ' Replaces any earlier choice, because only one piece is held at a time.
        końcówka_1 = "walec"
        ' A unit price of 15 gives 30 for the pair in Timer1 and Button2.
        końcówka_1_cena = 15
        Exit Sub
    End Sub

    ''' <summary>
    ''' Selects piece k3 unconditionally, using the shared reset-then-raise pattern.
    ''' </summary>
    Private Sub k3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k3.Click
        k1.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.None
        k8.BorderStyle = Windows.Forms.BorderStyle.None
        k9.BorderStyle = Windows.Forms.BorderStyle.None
        k10.BorderStyle = Windows.Forms.BorderStyle.None
        k11.BorderStyle = Windows.Forms.BorderStyle.None
        k12.BorderStyle = Windows.Forms.BorderStyle.None
        k13.BorderStyle = Windows.Forms.BorderStyle.None
        k14.BorderStyle = Windows.Forms.BorderStyle.None
        k15.BorderStyle = Windows.Forms.BorderStyle.None
        k16.BorderStyle = Windows.Forms.BorderStyle.None
        k17.BorderStyle = Windows.Forms.BorderStyle.None
        k18.BorderStyle = Windows.Forms.BorderStyle.None
        k19.BorderStyle = Windows.Forms.BorderStyle.None
        k20.BorderStyle = Windows.Forms.BorderStyle.None
        k21.BorderStyle = Windows.Forms.BorderStyle.None
        k22.BorderStyle = Windows.Forms.BorderStyle.None
        k23.BorderStyle = Windows.Forms.BorderStyle.None
        k24.BorderStyle = Windows.Forms.BorderStyle.None
        k25.BorderStyle = Windows.Forms.BorderStyle.None
        k26.BorderStyle = Windows.Forms.BorderStyle.None
        k27.BorderStyle = Windows.Forms.BorderStyle.None
        k28.BorderStyle = Windows.Forms.BorderStyle.None
        k29.BorderStyle = Windows.Forms.BorderStyle.None
        k30.BorderStyle = Windows.Forms.BorderStyle.None
        k31.BorderStyle = Windows.Forms.BorderStyle.None
        k32.BorderStyle = Windows.Forms.BorderStyle.None
        k33.BorderStyle = Windows.Forms.BorderStyle.None

        ' Raised after the reset, so it stays the only highlighted k control.
        k3.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        końcówka_1 = "półkula"
        ' A unit price of 40 gives 80 for the pair.
        końcówka_1_cena = 40
        Exit Sub
    End Sub

    ''' <summary>
    ''' Selects piece k4 unconditionally. k4, k5 and k6 differ only in the name they store.
    ''' </summary>
    Private Sub k4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k4.Click
        k1.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.None
        k8.BorderStyle = Windows.Forms.BorderStyle.None
        k9.BorderStyle = Windows.Forms.BorderStyle.None
        k10.BorderStyle = Windows.Forms.BorderStyle.None
        k11.BorderStyle = Windows.Forms.BorderStyle.None
        k12.BorderStyle = Windows.Forms.BorderStyle.None
        k13.BorderStyle = Windows.Forms.BorderStyle.None
        k14.BorderStyle = Windows.Forms.BorderStyle.None
        k15.BorderStyle = Windows.Forms.BorderStyle.None
        k16.BorderStyle = Windows.Forms.BorderStyle.None
        k17.BorderStyle = Windows.Forms.BorderStyle.None
        k18.BorderStyle = Windows.Forms.BorderStyle.None
        k19.BorderStyle = Windows.Forms.BorderStyle.None
        k20.BorderStyle = Windows.Forms.BorderStyle.None
        k21.BorderStyle = Windows.Forms.BorderStyle.None
        k22.BorderStyle = Windows.Forms.BorderStyle.None
        k23.BorderStyle = Windows.Forms.BorderStyle.None
        k24.BorderStyle = Windows.Forms.BorderStyle.None
        k25.BorderStyle = Windows.Forms.BorderStyle.None
        k26.BorderStyle = Windows.Forms.BorderStyle.None
        k27.BorderStyle = Windows.Forms.BorderStyle.None
        k28.BorderStyle = Windows.Forms.BorderStyle.None
        k29.BorderStyle = Windows.Forms.BorderStyle.None
        k30.BorderStyle = Windows.Forms.BorderStyle.None
        k31.BorderStyle = Windows.Forms.BorderStyle.None
        k32.BorderStyle = Windows.Forms.BorderStyle.None
        k33.BorderStyle = Windows.Forms.BorderStyle.None

        ' Highlights k4 after all borders have been cleared.
        k4.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        końcówka_1 = "ceramika melon brąz"
        ' A unit price of 50 gives 100 for the pair, the same as k5 and k6.
        końcówka_1_cena = 50
        Exit Sub
    End Sub

    ''' <summary>
    ''' Selects piece k5 unconditionally, using the same pattern as k4.
    ''' </summary>
    Private Sub k5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k5.Click
        k1.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.None
        k8.BorderStyle = Windows.Forms.BorderStyle.None
        k9.BorderStyle = Windows.Forms.BorderStyle.None
        k10.BorderStyle = Windows.Forms.BorderStyle.None
        k11.BorderStyle = Windows.Forms.BorderStyle.None
        k12.BorderStyle = Windows.Forms.BorderStyle.None
        k13.BorderStyle = Windows.Forms.BorderStyle.None
        k14.BorderStyle = Windows.Forms.BorderStyle.None
        k15.BorderStyle = Windows.Forms.BorderStyle.None
        k16.BorderStyle = Windows.Forms.BorderStyle.None
        k17.BorderStyle = Windows.Forms.BorderStyle.None
        k18.BorderStyle = Windows.Forms.BorderStyle.None
        k19.BorderStyle = Windows.Forms.BorderStyle.None
        k20.BorderStyle = Windows.Forms.BorderStyle.None
        k21.BorderStyle = Windows.Forms.BorderStyle.None
        k22.BorderStyle = Windows.Forms.BorderStyle.None
        k23.BorderStyle = Windows.Forms.BorderStyle.None
        k24.BorderStyle = Windows.Forms.BorderStyle.None
        k25.BorderStyle = Windows.Forms.BorderStyle.None
        k26.BorderStyle = Windows.Forms.BorderStyle.None
        k27.BorderStyle = Windows.Forms.BorderStyle.None
        k28.BorderStyle = Windows.Forms.BorderStyle.None
        k29.BorderStyle = Windows.Forms.BorderStyle.None
        k30.BorderStyle = Windows.Forms.BorderStyle.None
        k31.BorderStyle = Windows.Forms.BorderStyle.None
        k32.BorderStyle = Windows.Forms.BorderStyle.None
        k33.BorderStyle = Windows.Forms.BorderStyle.None

        k5.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        ' Only the name differs from k4 and k6; the price stays at 50.
        końcówka_1 = "ceramika melon czerwień"
        końcówka_1_cena = 50
        Exit Sub
    End Sub

    ''' <summary>
    ''' Selects piece k6 unconditionally, using the same pattern as k4.
    ''' </summary>
    Private Sub k6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k6.Click
        k1.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.None
        k8.BorderStyle = Windows.Forms.BorderStyle.None
        k9.BorderStyle = Windows.Forms.BorderStyle.None
        k10.BorderStyle = Windows.Forms.BorderStyle.None
        k11.BorderStyle = Windows.Forms.BorderStyle.None
        k12.BorderStyle = Windows.Forms.BorderStyle.None
        k13.BorderStyle = Windows.Forms.BorderStyle.None
        k14.BorderStyle = Windows.Forms.BorderStyle.None
        k15.BorderStyle = Windows.Forms.BorderStyle.None
        k16.BorderStyle = Windows.Forms.BorderStyle.None
        k17.BorderStyle = Windows.Forms.BorderStyle.None
        k18.BorderStyle = Windows.Forms.BorderStyle.None
        k19.BorderStyle = Windows.Forms.BorderStyle.None
        k20.BorderStyle = Windows.Forms.BorderStyle.None
        k21.BorderStyle = Windows.Forms.BorderStyle.None
        k22.BorderStyle = Windows.Forms.BorderStyle.None
        k23.BorderStyle = Windows.Forms.BorderStyle.None
        k24.BorderStyle = Windows.Forms.BorderStyle.None
        k25.BorderStyle = Windows.Forms.BorderStyle.None
        k26.BorderStyle = Windows.Forms.BorderStyle.None
        k27.BorderStyle = Windows.Forms.BorderStyle.None
        k28.BorderStyle = Windows.Forms.BorderStyle.None
        k29.BorderStyle = Windows.Forms.BorderStyle.None
        k30.BorderStyle = Windows.Forms.BorderStyle.None
        k31.BorderStyle = Windows.Forms.BorderStyle.None
        k32.BorderStyle = Windows.Forms.BorderStyle.None
        k33.BorderStyle = Windows.Forms.BorderStyle.None

        k6.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        ' Same price as k4 and k5, so the pair again costs 100.
        końcówka_1 = "ceramika melon ecru"
        końcówka_1_cena = 50
        Exit Sub
    End Sub

    ''' <summary>
    ''' Selects piece k7, with two availability checks placed before any state changes.
    ''' </summary>
    Private Sub k7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k7.Click
        ' The moduł check comes before the colour check, so with techno_proste and "poler"
        ' together only the collection message appears. vbLf splits that message over two lines.
        If moduł = "techno_proste" Then MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & "kolor antico ; satyna", MsgBoxStyle.Information) : Exit Sub
        ' Mirrors the red z7 that Load paints for "poler", and leaves the current selection
        ' untouched.
        If kolor = "poler" Then MsgBox("dostępne kolor antico ; satyna", MsgBoxStyle.Information) : Exit Sub

        ' Reached only after both checks pass, so a refused click never clears the existing
        ' highlight.
        k1.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.None
        k8.BorderStyle = Windows.Forms.BorderStyle.None
        k9.BorderStyle = Windows.Forms.BorderStyle.None
        k10.BorderStyle = Windows.Forms.BorderStyle.None
        k11.BorderStyle = Windows.Forms.BorderStyle.None
        k12.BorderStyle = Windows.Forms.BorderStyle.None
        k13.BorderStyle = Windows.Forms.BorderStyle.None
        k14.BorderStyle = Windows.Forms.BorderStyle.None
        k15.BorderStyle = Windows.Forms.BorderStyle.None
        k16.BorderStyle = Windows.Forms.BorderStyle.None
        k17.BorderStyle = Windows.Forms.BorderStyle.None
        k18.BorderStyle = Windows.Forms.BorderStyle.None
        k19.BorderStyle = Windows.Forms.BorderStyle.None
        k20.BorderStyle = Windows.Forms.BorderStyle.None
        k21.BorderStyle = Windows.Forms.BorderStyle.None
        k22.BorderStyle = Windows.Forms.BorderStyle.None
        k23.BorderStyle = Windows.Forms.BorderStyle.None
        k24.BorderStyle = Windows.Forms.BorderStyle.None
        k25.BorderStyle = Windows.Forms.BorderStyle.None
        k26.BorderStyle = Windows.Forms.BorderStyle.None
        k27.BorderStyle = Windows.Forms.BorderStyle.None
        k28.BorderStyle = Windows.Forms.BorderStyle.None
        k29.BorderStyle = Windows.Forms.BorderStyle.None
        k30.BorderStyle = Windows.Forms.BorderStyle.None
        k31.BorderStyle = Windows.Forms.BorderStyle.None
        k32.BorderStyle = Windows.Forms.BorderStyle.None
        k33.BorderStyle = Windows.Forms.BorderStyle.None

        ' Highlights k7 once the piece has been accepted.
        k7.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        końcówka_1 = "talia art-deco"
        ' A unit price of 40 gives 80 for the pair.
        końcówka_1_cena = 40
        Exit Sub
    End Sub

    ''' <summary>
    ''' Selects piece k8 unconditionally, using the shared reset-then-raise pattern.
    ''' </summary>
    Private Sub k8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k8.Click
        k1.BorderStyle = Windows.Forms.BorderStyle.None
        k2.BorderStyle = Windows.Forms.BorderStyle.None
        k3.BorderStyle = Windows.Forms.BorderStyle.None
        k4.BorderStyle = Windows.Forms.BorderStyle.None
        k5.BorderStyle = Windows.Forms.BorderStyle.None
        k6.BorderStyle = Windows.Forms.BorderStyle.None
        k7.BorderStyle = Windows.Forms.BorderStyle.None
        k8.BorderStyle = Windows.Forms.BorderStyle.None
        k9.BorderStyle = Windows.Forms.BorderStyle.None
        k10.BorderStyle = Windows.Forms.BorderStyle.None
        k11.BorderStyle = Windows.Forms.BorderStyle.None
        k12.BorderStyle = Windows.Forms.BorderStyle.None
        k13.BorderStyle = Windows.Forms.BorderStyle.None
        k14.BorderStyle = Windows.Forms.BorderStyle.None
        k15.BorderStyle = Windows.Forms.BorderStyle.None
        k16.BorderStyle = Windows.Forms.BorderStyle.None
        k17.BorderStyle = Windows.Forms.BorderStyle.None
        k18.BorderStyle = Windows.Forms.BorderStyle.None
        k19.BorderStyle = Windows.Forms.BorderStyle.None
        k20.BorderStyle = Windows.Forms.BorderStyle.None
        k21.BorderStyle = Windows.Forms.BorderStyle.None
        k22.BorderStyle = Windows.Forms.BorderStyle.None
        k23.BorderStyle = Windows.Forms.BorderStyle.None
        k24.BorderStyle = Windows.Forms.BorderStyle.None
        k25.BorderStyle = Windows.Forms.BorderStyle.None
        k26.BorderStyle = Windows.Forms.BorderStyle.None
        k27.BorderStyle = Windows.Forms.BorderStyle.None
        k28.BorderStyle = Windows.Forms.BorderStyle.None
        k29.BorderStyle = Windows.Forms.BorderStyle.None
        k30.BorderStyle = Windows.Forms.BorderStyle.None
        k31.BorderStyle = Windows.Forms.BorderStyle.None
        k32.BorderStyle = Windows.Forms.BorderStyle.None
        k33.BorderStyle = Windows.Forms.BorderStyle.None

        ' Marks k8 as the only selected control.
        k8.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        ' The stored name keeps its trailing space, and it is carried that way into the label and
        ' the target form's text box.
        końcówka_1 = "kula " 'spaca
        ' A unit price of 40 gives 80 for the pair.
        końcówka_1_cena = 40
        Exit Sub
    End Sub

End Class
