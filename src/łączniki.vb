''' <summary>
''' Wybór jednego z dwóch podziałów profilu, które wypełnia okno uchwytu modern: tekst przycisku to
''' podział, Label1 / Label3 ilość uchwytów, Label2 / Label4 ilość łączników.
''' </summary>
Public Class łączniki

    ''' <summary>
    ''' Zapisuje wybrany podział tak jak okna uchwytów przy jednym podziale i otwiera końcówki profilu.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If RadioButton1.Checked Then
            karnisz.rura_ilość_text = RadioButton1.Text
            karnisz.ilość_uchwytów = Label1.Text
            karnisz.ilość_łączników = Label2.Text
        ElseIf RadioButton2.Checked Then
            karnisz.rura_ilość_text = RadioButton2.Text
            karnisz.ilość_uchwytów = Label3.Text
            karnisz.ilość_łączników = Label4.Text
        Else
            MsgBox("proszę wybrać podział", MsgBoxStyle.Information)
            Exit Sub
        End If
        If modern_40_80.modern_40_o.Checked = True Then
            końcówka_modern_40.Show()
        Else
            końcówka_modern_80.Show()
        End If
        Me.Close()
    End Sub

End Class
