''' <summary>
''' Lets the user pick one item from each of two groups of eight clickable controls, then hands both
''' picks to another form as a set of two pieces. Each click in a group raises a 3D border on the
''' clicked control only and writes a name string and a unit price into the shared karnisz fields
''' for that group (końcówka_1 / końcówka_1_cena or końcówka_2 / końcówka_2_cena). Two timers poll
''' those fields and show each pick with its doubled price. Button2 copies both picks to
''' techno_gięte or techno_proste, chosen by karnisz.moduł. The Load handler must run first, because
''' it clears the names that Button2 and the timers test.
''' </summary>
Public Class końcówka_techno_fi_16_16

    ''' <summary>
    ''' Each handler in the first group uses the same pattern: reset all eight borders, raise the
    ''' clicked one, then store the name and the price of one piece. Only the string and the number
    ''' differ between handlers, so a new option needs a control, a handler like this one, and its
    ''' name in every reset list of its group.
    ''' </summary>
    Private Sub k1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k1.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        ' This runs after the reset, so exactly one control in the group stays raised, even when
        ' the control already selected is clicked again.
        k1.BorderStyle = BorderStyle.Fixed3D
        ' The name and the price are set together in each handler, so końcówka_1_cena always
        ' belongs to the name last chosen; Button2 and Timer1 rely on that pairing.
        karnisz.końcówka_1 = "kula"
        karnisz.końcówka_1_cena = 35
    End Sub

    Private Sub k2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "półkula"
        karnisz.końcówka_1_cena = 35
    End Sub

    Private Sub k4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k4.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "radiator"
        karnisz.końcówka_1_cena = 35
    End Sub

    ''' <summary>
    ''' This option stores 15; every other first-group option stores 35 except k6 and k8, which
    ''' store 120.
    ''' </summary>
    Private Sub k7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k7.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "walec"
        karnisz.końcówka_1_cena = 15
    End Sub

    Private Sub k5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k5.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "trapez"
        karnisz.końcówka_1_cena = 35
    End Sub

    Private Sub k3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k3.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "trapez ozdobny"
        karnisz.końcówka_1_cena = 35
    End Sub

    ''' <summary>
    ''' The price here is 120 per piece, so Timer1 shows 240 for the pair.
    ''' </summary>
    Private Sub k6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k6.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "kula ø 30 SWAROVSKI"
        karnisz.końcówka_1_cena = 120
    End Sub

    Private Sub k8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k8.Click
        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "półkula ø 30 SWAROVSKI"
        karnisz.końcówka_1_cena = 120
    End Sub

    ''' <summary>
    ''' The second group copies the first, but its handlers write only the końcówka_2 fields and
    ''' reset only the k2_* borders, so selections in the two groups never clear each other.
    ''' </summary>
    Private Sub k2_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_1.Click
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_1.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "kula"
        karnisz.końcówka_2_cena = 35
    End Sub

    Private Sub k2_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_2.Click
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "półkula"
        karnisz.końcówka_2_cena = 35
    End Sub

    Private Sub k2_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_3.Click
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "trapez ozdobny"
        karnisz.końcówka_2_cena = 35
    End Sub

    Private Sub k2_4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_4.Click
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "radiator"
        karnisz.końcówka_2_cena = 35
    End Sub

    Private Sub k2_5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_5.Click
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "trapez"
        karnisz.końcówka_2_cena = 35
    End Sub

    ''' <summary>
    ''' The name text differs from the matching first-group option; Button2 and Timer2 pass the
    ''' stored string through unchanged.
    ''' </summary>
    Private Sub k2_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_6.Click
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "kula SWAROVSKI"
        karnisz.końcówka_2_cena = 120
    End Sub

    Private Sub k2_7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_7.Click
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "walec"
        ' As in the first group, the "walec" option costs 15 per piece, half of the 30 that two
        ' pieces cost.
        karnisz.końcówka_2_cena = 15
    End Sub

    Private Sub k2_8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k2_8.Click
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_2 = "półkula SWAROVSKI"
        karnisz.końcówka_2_cena = 120
    End Sub

    ''' <summary>
    ''' Confirms both picks and writes them to the form named by karnisz.moduł. Each row gets the
    ''' name, a quantity of "2" and the price of two pieces.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Load sets both names to the empty string, so this test stays true until a control in the
        ' first group is clicked. The same message covers both groups.
        If (karnisz.końcówka_1 = "") Then
            MsgBox("Proszę wybrać rodzaj końcówki", MsgBoxStyle.Information)
        ElseIf (karnisz.końcówka_2 = "") Then
            MsgBox("Proszę wybrać rodzaj końcówki", MsgBoxStyle.Information)
        Else
            ' Only the two listed values trigger a copy. With any other value of moduł, nothing is
            ' written and the form stays open, with no message.
            Select Case karnisz.moduł
                Case "techno_gięte"
                    techno_gięte.końcówka_1_txt.Text = karnisz.końcówka_1
                    techno_gięte.końcówka_1_ilość_txt.Text = "2"
                    ' The unit price is doubled to match the quantity of 2 (35 becomes 70), and
                    ' the product is turned into text implicitly when it is assigned to Text.
                    techno_gięte.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                    techno_gięte.końcówka_2_txt.Text = karnisz.końcówka_2
                    techno_gięte.końcówka_2_ilość_txt.Text = "2"
                    techno_gięte.końcówka_2_cena_txt.Text = karnisz.końcówka_2_cena * 2
                    ' Closing only after the copy keeps the form open if no Case matches, so the
                    ' user never loses the picks silently.
                    Me.Close()
                Case "techno_proste"
                    ' This branch is identical to the one above except for the target form, so a
                    ' change to the fields written must be made in both.
                    techno_proste.końcówka_1_txt.Text = karnisz.końcówka_1
                    techno_proste.końcówka_1_ilość_txt.Text = "2"
                    techno_proste.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
                    techno_proste.końcówka_2_txt.Text = karnisz.końcówka_2
                    techno_proste.końcówka_2_ilość_txt.Text = "2"
                    techno_proste.końcówka_2_cena_txt.Text = karnisz.końcówka_2_cena * 2
                    Me.Close()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The label is refreshed by polling the shared field instead of from the click handlers. It
    ''' keeps its last text until a first-group pick exists. For example, "kula" at 35 shows as
    ''' "kula  70  zł/kpl. 2szt.".
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If (karnisz.końcówka_1 <> "") Then
            rodzaj_końcówki_1_txt.Text = karnisz.końcówka_1 & "  " & karnisz.końcówka_1_cena * 2 & "  zł/kpl. 2szt."
        End If
    End Sub

    ''' <summary>
    ''' This mirrors Timer1 for the second group. For example, "półkula SWAROVSKI" at 120 shows as
    ''' "półkula SWAROVSKI  240  zł/kpl. 2szt.".
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If (karnisz.końcówka_2 <> "") Then
            rodzaj_końcówki_2_txt.Text = karnisz.końcówka_2 & "  " & karnisz.końcówka_2_cena * 2 & "  zł/kpl. 2szt."
        End If
    End Sub

    ''' <summary>
    ''' Load resets both names and both labels, so selections from an earlier opening of the form
    ''' don't carry over. The prices are not reset, but no code here reads them before a click has
    ''' set the matching name again.
    ''' </summary>
    Private Sub końcówka_techno_fi_16_16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The window title shows karnisz.kolor as it is when the form loads; it is not refreshed
        ' later.
        Me.Text = karnisz.kolor
        rodzaj_końcówki_1_txt.Text = ""
        karnisz.końcówka_1 = ""
        rodzaj_końcówki_2_txt.Text = ""
        karnisz.końcówka_2 = ""
    End Sub
End Class
