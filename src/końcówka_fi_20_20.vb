' Sets up a form for choosing a tip for each of two rods, showing the tip tiles k1–k33 for the
' first rod and k2_1–k2_33 for the second. On load it titles the window and labels the rods from
' shared values, and clears both tip names and their text boxes. It then paints certain position
' tiles red: the z tiles for the first rod and the z2_ tiles for the second, depending on kolor,
' moduł and uchwyt_rodzaj. Clicking a tip tile raises its border and stores that tip's name and
' price for its rod. Each rod's selection lives in its own końcówka_1 or końcówka_2 variables.
Partial Public Class końcówka_fi_20_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load clears the tip names końcówka_1 and końcówka_2 but leaves końcówka_1_cena and
    ''' końcówka_2_cena as they were.
    ''' </summary>
    Private Sub końcówka_fi_20_20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Text = kolor
        rodzaj_końcówki_1_txt.Text = ""
        końcówka_1 = ""
        rodzaj_końcówki_2_txt.Text = ""
        końcówka_2 = ""
        ' Each label joins the rod's bieg and fi values with a space, then adds the rod's ordinal,
        ' so the two labels differ only by their source variables and suffix.
        rura1Label.Text = bieg_1 + " " + fi_1 + ", pierwsza"
        rura2Label.Text = bieg_2 + " " + fi_2 + ", druga"


        ' The "poler" rule marks the same fifteen positions on both rods: 1, 5–12, 15, 17 and
        ' 27–30, each z tile paired with its z2_ counterpart.
        If kolor = "poler" Then
            z1.BackColor = Color.Red
            z5.BackColor = Color.Red
            z6.BackColor = Color.Red
            z7.BackColor = Color.Red
            z8.BackColor = Color.Red
            z9.BackColor = Color.Red
            z10.BackColor = Color.Red
            z11.BackColor = Color.Red
            z12.BackColor = Color.Red
            z15.BackColor = Color.Red
            z17.BackColor = Color.Red
            z27.BackColor = Color.Red
            z28.BackColor = Color.Red
            z29.BackColor = Color.Red
            z30.BackColor = Color.Red

            z2_1.BackColor = Color.Red
            z2_5.BackColor = Color.Red
            z2_6.BackColor = Color.Red
            z2_7.BackColor = Color.Red
            z2_8.BackColor = Color.Red
            z2_9.BackColor = Color.Red
            z2_10.BackColor = Color.Red
            z2_11.BackColor = Color.Red
            z2_12.BackColor = Color.Red
            z2_15.BackColor = Color.Red
            z2_17.BackColor = Color.Red
            z2_27.BackColor = Color.Red
            z2_28.BackColor = Color.Red
            z2_29.BackColor = Color.Red
            z2_30.BackColor = Color.Red
        End If

        ' These checks are independent and only ever set red, never restore a colour, so marks
        ' accumulate. For example, with kolor "poler" and moduł "techno_proste", z15 and z17 are
        ' painted by both rules, and z13, z14 and z16 are added.
        If moduł = "techno_proste" Then
            z13.BackColor = Color.Red
            z14.BackColor = Color.Red
            z15.BackColor = Color.Red
            z16.BackColor = Color.Red
            z17.BackColor = Color.Red
            z2_14.BackColor = Color.Red
            z2_13.BackColor = Color.Red
            z2_15.BackColor = Color.Red
            z2_16.BackColor = Color.Red
            z2_17.BackColor = Color.Red

        End If
        ' Traced with kolor "poler" and bracket type 5, z1 and z17 are already red, so this block
        ' newly adds only z14 on the first rod and z2_14 on the second.
        If uchwyt_rodzaj = 5 Then
            z1.BackColor = Color.Red
            z14.BackColor = Color.Red
            z17.BackColor = Color.Red
            z2_1.BackColor = Color.Red
            z2_14.BackColor = Color.Red

        End If
        ' Bracket type 4 marks only z2_1 and z2_14 on the second rod. Type 5 marks those same two
        ' and also z1, z14 and z17 on the first rod.
        If uchwyt_rodzaj = 4 Then
            z2_1.BackColor = Color.Red
            z2_14.BackColor = Color.Red

        End If

    End Sub

    ''' <summary>
    ''' Clicking k33 first drops the border from every first-rod tip tile k1–k33, then raises k33.
    ''' This leaves exactly one raised tile as the visible selection. It also records the green
    ''' glass ball tip and its price of 50 for the first rod.
    ''' </summary>
    Private Sub k33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k33.Click

        k1.BorderStyle = BorderStyle.None
        k2.BorderStyle = BorderStyle.None
        k3.BorderStyle = BorderStyle.None
        k4.BorderStyle = BorderStyle.None
        k5.BorderStyle = BorderStyle.None
        k6.BorderStyle = BorderStyle.None
        k7.BorderStyle = BorderStyle.None
        k8.BorderStyle = BorderStyle.None
        k9.BorderStyle = BorderStyle.None
        k10.BorderStyle = BorderStyle.None
        k11.BorderStyle = BorderStyle.None
        k12.BorderStyle = BorderStyle.None
        k13.BorderStyle = BorderStyle.None
        k14.BorderStyle = BorderStyle.None
        k15.BorderStyle = BorderStyle.None
        k16.BorderStyle = BorderStyle.None
        k17.BorderStyle = BorderStyle.None
        k18.BorderStyle = BorderStyle.None
        k19.BorderStyle = BorderStyle.None
        k20.BorderStyle = BorderStyle.None
        k21.BorderStyle = BorderStyle.None
        k22.BorderStyle = BorderStyle.None
        k23.BorderStyle = BorderStyle.None
        k24.BorderStyle = BorderStyle.None
        k25.BorderStyle = BorderStyle.None
        k26.BorderStyle = BorderStyle.None
        k27.BorderStyle = BorderStyle.None
        k28.BorderStyle = BorderStyle.None
        k29.BorderStyle = BorderStyle.None
        k30.BorderStyle = BorderStyle.None
        k31.BorderStyle = BorderStyle.None
        k32.BorderStyle = BorderStyle.None
        k33.BorderStyle = BorderStyle.None
        ' This must come after the reset loop above, or the reset would flatten k33 again and no
        ' tile would show as chosen.
        k33.BorderStyle = BorderStyle.Fixed3D
        końcówka_1 = "kula szkło zielone"
        końcówka_1_cena = 50
    End Sub
    ''' <summary>
    ''' Mirrors the first-rod handler on the k2_ tiles and writes only końcówka_2 and
    ''' końcówka_2_cena, so the second rod's choice never disturbs the first's.
    ''' </summary>
    Private Sub k2_33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_33.Click
        k2_1.BorderStyle = BorderStyle.None
        k2_2.BorderStyle = BorderStyle.None
        k2_3.BorderStyle = BorderStyle.None
        k2_4.BorderStyle = BorderStyle.None
        k2_5.BorderStyle = BorderStyle.None
        k2_6.BorderStyle = BorderStyle.None
        k2_7.BorderStyle = BorderStyle.None
        k2_8.BorderStyle = BorderStyle.None
        k2_9.BorderStyle = BorderStyle.None
        k2_10.BorderStyle = BorderStyle.None
        k2_11.BorderStyle = BorderStyle.None
        k2_12.BorderStyle = BorderStyle.None
        k2_13.BorderStyle = BorderStyle.None
        k2_14.BorderStyle = BorderStyle.None
        k2_15.BorderStyle = BorderStyle.None
        k2_16.BorderStyle = BorderStyle.None
        k2_17.BorderStyle = BorderStyle.None
        k2_18.BorderStyle = BorderStyle.None
        k2_19.BorderStyle = BorderStyle.None
        k2_20.BorderStyle = BorderStyle.None
        k2_21.BorderStyle = BorderStyle.None
        k2_22.BorderStyle = BorderStyle.None
        k2_23.BorderStyle = BorderStyle.None
        k2_24.BorderStyle = BorderStyle.None
        k2_25.BorderStyle = BorderStyle.None
        k2_26.BorderStyle = BorderStyle.None
        k2_27.BorderStyle = BorderStyle.None
        k2_28.BorderStyle = BorderStyle.None
        k2_29.BorderStyle = BorderStyle.None
        k2_30.BorderStyle = BorderStyle.None
        k2_31.BorderStyle = BorderStyle.None
        k2_32.BorderStyle = BorderStyle.None
        k2_33.BorderStyle = BorderStyle.None
        k2_33.BorderStyle = BorderStyle.Fixed3D
        końcówka_2 = "kula szkło zielone"
        końcówka_2_cena = 50
    End Sub
End Class
