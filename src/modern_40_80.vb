''' <summary>
''' Wycena profilu MODERN 40 / 80. Profil, długość (ComboBox4) i rodzaj uchwytu (ComboBox1) czytają
''' okna uchwytów modern; one i łączniki zapisują podział w karnisz, a okna końcówek końcówkę.
''' </summary>
Public Class modern_40_80

    ''' <summary>
    ''' Otwiera okno uchwytu; karnisz.uchwyt_rodzaj (1 pojedynczy, 2 podwójny, 3 potrójny) wybiera
    ''' w nim tabelę podziałów.
    ''' </summary>
    Private Sub uchwyt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox4.SelectedIndex < 0 Then
            MsgBox("proszę wybrać długość", MsgBoxStyle.Information)
            Exit Sub
        ElseIf ComboBox1.SelectedIndex < 0 Then
            MsgBox("proszę wybrać rodzaj uchwytu", MsgBoxStyle.Information)
            Exit Sub
        End If
        karnisz.moduł = Name
        karnisz.modern_text = If(modern_40_o.Checked, modern_40_o.Text, modern_80_o.Text)
        karnisz.uchwyt_rodzaj = If(ComboBox1.SelectedIndex = 0, 1, If(ComboBox1.SelectedIndex < 3, 2, 3))
        ' okno końcówki kończy wybór; pod Xvfb bez menedżera okien Activated nie przychodzi
        AddHandler końcówka_modern_40.FormClosed, AddressOf modern_40_80_Activated
        AddHandler końcówka_modern_80.FormClosed, AddressOf modern_40_80_Activated
        Select Case ComboBox1.SelectedIndex
            Case 0
                uchwyt_modern_poj.Show()
            Case 1
                uchwyt_modern_pod_m_rura.Show()
            Case 2
                uchwyt_modern_pod_m_szyna.Show()
            Case 3
                uchwyt_modern_potr_m_rura_rura.Show()
            Case 4
                uchwyt_modern_potr_m_rura_szyna.Show()
            Case 5
                uchwyt_modern_potr_m_szyna_szyna.Show()
        End Select
    End Sub

    ''' <summary>
    ''' Po zamknięciu okien uchwytu, łączników i końcówki (także z FormClosed okna końcówki) pokazuje
    ''' ich wybór; cena zestawu to cena pary końcówek.
    ''' </summary>
    Private Sub modern_40_80_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        If karnisz.moduł = Name Then
            uchwyt_opis_txt.Text = karnisz.uchwyt_opis
            uchwyt_dł_txt.Text = karnisz.uchwyt_dł
            rura_ilość_txt.Text = karnisz.rura_ilość_text
            ilość_uchwytów_txt.Text = karnisz.ilość_uchwytów
            ilość_łączników_txt.Text = karnisz.ilość_łączników
            końcówka_1_txt.Text = karnisz.końcówka_1
            karnisz.cena_zestawu = karnisz.końcówka_1_cena * 2
            końcówka_1_cena_txt.Text = karnisz.cena_zestawu
            cena_zestawu_txt.Text = karnisz.cena_zestawu
        End If
    End Sub

    Private Sub rabat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        karnisz.cena_zestawu = cena_zestawu_txt.Text
        rabat_wyliczenie.Close()
        rabat_wyliczenie.Show()
    End Sub

End Class
