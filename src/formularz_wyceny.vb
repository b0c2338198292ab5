''' <summary>
''' Wspólna część formularzy wyceny techno, classic / art deco i quadro. ComboBox1 to rodzaj
''' uchwytu, ComboBox2 kolor, ComboBox3 średnica. Przycisk "uchwyt" przepisuje wybór do karnisz i
''' otwiera okno uchwytu formularza, a okna uchwytów i końcówek oddają wynik do pól tego formularza.
''' </summary>
Public Class formularz_wyceny

    ' rodzaje uchwytu w kolejności karnisz.uchwyt_rodzaj 1 do 5, tak jak je sprawdzają okna końcówek
    Protected Shared ReadOnly rodzaje_uchwytu() As String = {"pojedynczy rura", "pojedynczy szyna", "podwójny rura / rura", "podwójny rura / szyna", "podwójny szyna / szyna"}

    ' karnisz.gięcie tego formularza: 0 proste, 1 gięte
    Protected gięcie As Byte

    ''' <summary>
    ''' Okno uchwytu dla karnisz.uchwyt_rodzaj; wybiera je formularz pochodny.
    ''' </summary>
    Protected Overridable Function okno_uchwytu() As Form
        Return Nothing
    End Function

    ''' <summary>
    ''' Gdy czegoś nie wybrano, mówi co i zwraca False. Inaczej zapisuje wybór w karnisz.
    ''' </summary>
    Private Function wybór_zapisany() As Boolean
        If ComboBox1.SelectedIndex < 0 Then
            MsgBox("proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information)
        ElseIf ComboBox2.SelectedIndex < 0 Then
            MsgBox("proszę wybrać kolor", MsgBoxStyle.Information)
        ElseIf ComboBox3.Items.Count > 0 And ComboBox3.SelectedIndex < 0 Then
            MsgBox("proszę wybrać średnicę", MsgBoxStyle.Information)
        Else
            karnisz.moduł = Name
            karnisz.kolor = ComboBox2.Text
            karnisz.średnica = ComboBox3.Text
            karnisz.gięcie = gięcie
            karnisz.uchwyt_rodzaj = Array.IndexOf(rodzaje_uchwytu, ComboBox1.Text) + 1
            ' bieg: rura albo szyna z rodzaju uchwytu; fi: średnica rury, dla ø 30/20 pierwsza ø 30, druga ø 20
            karnisz.bieg_1 = If(karnisz.uchwyt_rodzaj = 2 Or karnisz.uchwyt_rodzaj = 5, "szyna", "rura")
            karnisz.bieg_2 = If(karnisz.uchwyt_rodzaj >= 4, "szyna", "rura")
            Dim fi() As String = ComboBox3.Text.Split("/"c)
            karnisz.fi_1 = fi(0)
            karnisz.fi_2 = If(fi.Length > 1, "ø " & fi(1), "")
            Return True
        End If
        Return False
    End Function

    Private Sub uchwyt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not wybór_zapisany() Then Exit Sub
        If gięcie = 0 Then końcówki_wyczyść()
        Dim okno As Form = okno_uchwytu()
        AddHandler okno.FormClosed, AddressOf uchwyt_zamknięty
        okno.Show()
    End Sub

    ''' <summary>
    ''' Tylko formularze gięte: okna uchwytów nie otwierają końcówek przy gięciu 1, więc ten
    ''' przycisk otwiera okno końcówek dla średnicy, tak jak okna uchwytów przy gięciu 0.
    ''' </summary>
    Private Sub końcówki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Not wybór_zapisany() Then Exit Sub
        końcówki_wyczyść()
        Select Case karnisz.średnica
            Case "ø 12"
                końcówka_techno_fi_12.Show()
            Case "ø 16"
                końcówka_techno_fi_16.Show()
            Case "ø 20"
                końcówka_fi_20.Show()
            Case "ø 30"
                końcówka_fi_30.Show()
            Case "ø 12/12"
                końcówka_techno_fi_12_12.Show()
            Case "ø 16/16"
                końcówka_techno_fi_16_16.Show()
            Case "ø 20/20"
                końcówka_fi_20_20.Show()
            Case "ø 30/20"
                końcówka_fi_30_20.Show()
        End Select
    End Sub

    ''' <summary>
    ''' Nowy wybór zaczyna nową wycenę: końcówki poprzedniej nie liczą się do ceny zestawu.
    ''' </summary>
    Private Sub końcówki_wyczyść()
        For Each pole As TextBox In {końcówka_1_txt, końcówka_1_ilość_txt, końcówka_1_cena_txt, końcówka_2_txt, końcówka_2_ilość_txt, końcówka_2_cena_txt}
            pole.Clear()
        Next
    End Sub

    ''' <summary>
    ''' Po zamknięciu okna uchwytu pokazuje uchwyt, który ono zapisało w karnisz.
    ''' </summary>
    Private Sub uchwyt_zamknięty(ByVal sender As System.Object, ByVal e As FormClosedEventArgs)
        uchwyt_opis_txt.Text = karnisz.uchwyt_opis
        uchwyt_dł_txt.Text = karnisz.uchwyt_dł
    End Sub

    ''' <summary>
    ''' Cena zestawu to suma wypełnionych cen końcówek.
    ''' </summary>
    Private Sub cena_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles końcówka_1_cena_txt.TextChanged, końcówka_2_cena_txt.TextChanged
        karnisz.cena_zestawu = Val(końcówka_1_cena_txt.Text) + Val(końcówka_2_cena_txt.Text)
        cena_zestawu_txt.Text = karnisz.cena_zestawu
    End Sub

    Private Sub rabat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        karnisz.cena_zestawu = cena_zestawu_txt.Text
        rabat_wyliczenie.Close()
        rabat_wyliczenie.Show()
    End Sub

End Class
