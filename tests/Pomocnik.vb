Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Pomoc testom: każdy test działa na własnym wątku STA (domyślne wystąpienia My.Forms są osobne
''' dla wątku), kliknięcia idą przez OnClick kontrolki, a okna MsgBox zamyka Timer
''' (pod Mono tekst komunikatu leży w polu msgbox_text).
''' </summary>
Module Pomocnik

    Friend ReadOnly Property Okna As wycena_łuku.My.MyProject.MyForms
        Get
            Return wycena_łuku.My.MyProject.Forms
        End Get
    End Property

    Sub NaWątkuUI(akcja As Action)
        Dim błąd As Exception = Nothing
        Dim wątek As New Thread(Sub()
                                     Try
                                         akcja()
                                     Catch ex As Exception
                                         błąd = ex
                                     Finally
                                         For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                             f.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        wątek.SetApartmentState(ApartmentState.STA)
        wątek.Start()
        wątek.Join()
        If błąd IsNot Nothing Then Throw New Exception(błąd.Message, błąd)
    End Sub

    Sub Kliknij(kontrolka As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kontrolka, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Wykonuje akcję i zwraca teksty okien komunikatów, które w tym czasie zamknął.</summary>
    Function Komunikaty(akcja As Action) As List(Of String)
        Dim teksty As New List(Of String)
        Dim zegar As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler zegar.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name.Contains("MessageBox") Then
                                           teksty.Add(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        zegar.Start()
        Try
            akcja()
        Finally
            zegar.Stop()
            zegar.Dispose()
        End Try
        Return teksty
    End Function

End Module
