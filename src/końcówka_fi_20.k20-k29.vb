' Handles clicks on the selectable controls k20 through k29. Each accepted click records one
' choice in two fields: a name string in karnisz.końcówka_1 and a price in
' karnisz.końcówka_1_cena. An accepting handler first clears the border of every control from k1
' to k33, then gives only the clicked control a Fixed3D border, so exactly one of them looks
' selected afterwards. Some handlers test shared karnisz state first and refuse the click: k21
' refuses while karnisz.moduł is "techno_proste", and k22, k23 and k26 to k29 refuse while
' karnisz.kolor is "poler". A refused click shows an information box and leaves the highlight and
' stored choice unchanged, and since every handler writes the same two fields, the last accepted
' click wins.
Partial Public Class końcówka_fi_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts the click unconditionally. It reads neither karnisz.moduł nor karnisz.kolor, so this
    ''' choice can replace any earlier one whatever those fields hold.
    ''' </summary>
    Private Sub k20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k20.Click
        ' The reset covers every control from k1 to k33, the clicked one included, because the
        ' previous highlight may sit on any of them. Leaving one line out would let two controls
        ' show a Fixed3D border at once. Adding a control k34 would mean adding its line to this
        ' block in every handler.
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

        ' Must follow the reset block: placed before it, the k20 line of the reset would set this
        ' border back to None and nothing would appear selected.
        k20.BorderStyle = BorderStyle.Fixed3D
        ' Name and price are written as a pair and overwrite whatever an earlier click stored. For
        ' example, clicking k20 after k24 changes the stored price from 190 to 50 and replaces the
        ' name with this string.
        karnisz.końcówka_1 = "ul szkło zieleń"
        ' Each price is a literal in its own handler and is not derived from the name, so changing
        ' a price means editing the matching handler.
        karnisz.końcówka_1_cena = 50


    End Sub

    ''' <summary>
    ''' Guarded by karnisz.moduł rather than by colour, which makes it the only handler in this file
    ''' that tests the module.
    ''' </summary>
    Private Sub k21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k21.Click
        ' The test compares against one literal, so any other value of moduł lets the click
        ' through to the reset and selection below.
        If karnisz.moduł = "techno_proste" Then
            ' MsgBox waits until the user closes it; vbLf puts the second part of the message on
            ' its own line.
            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & "kolor antico ; satyna", MsgBoxStyle.Information)
            ' Returning here, before the reset block, keeps a refused click from changing
            ' anything: the old highlight, name and price all stay as they were.
            Exit Sub
        End If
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

        k21.BorderStyle = BorderStyle.Fixed3D
        ' With moduł not equal to "techno_proste", clicking k21 after k20 stores this name and
        ' lowers the stored price from 50 to 40.
        karnisz.końcówka_1 = "ozdobna talia"
        karnisz.końcówka_1_cena = 40

    End Sub

    ''' <summary>
    ''' Refuses the click while karnisz.kolor is "poler". k23 and k26 to k29 use the same test and
    ''' the same message, so a change to this rule must be repeated in all six handlers.
    ''' </summary>
    Private Sub k22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k22.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            ' Returns before touching any border or karnisz field. Example: after choosing k24
            ' (price 190), clicking here with kolor "poler" shows the message, the stored price
            ' stays 190 and k24 stays framed.
            Exit Sub
        End If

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

        k22.BorderStyle = BorderStyle.Fixed3D
        ' Price 40 is shared with k21, k28 and k29, so among those choices only the name string
        ' tells them apart in karnisz.
        karnisz.końcówka_1 = "trójkąt"
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' Same colour guard as k22. It does not look at karnisz.moduł, so a module value of
    ''' "techno_proste" alone does not block this choice.
    ''' </summary>
    Private Sub k23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k23.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If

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

        ' Framed only after the full reset, so the control highlighted before, whichever of k1 to
        ' k33 it was, loses its border.
        k23.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "romb"
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' Has no guard, so this choice is accepted in every colour and module state; it stores 190,
    ''' the highest price set in this file.
    ''' </summary>
    Private Sub k24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k24.Click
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

        ' Set after the reset, like every other handler, so this control ends up as the only
        ' framed one.
        k24.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "kula SWAROVSKI"
        karnisz.końcówka_1_cena = 190

    End Sub

    ''' <summary>
    ''' Unguarded like k20 and k24. It stores 160, which sits between the k24 price of 190 and the
    ''' 140 stored by k26 and k27.
    ''' </summary>
    Private Sub k25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k25.Click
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

        ' The border change and both karnisz writes happen on every click with no condition, so
        ' clicking this control repeatedly just rewrites the same values.
        k25.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "półkula SWAROVSKI"
        karnisz.końcówka_1_cena = 160
    End Sub

    ''' <summary>
    ''' Colour-guarded. When accepted it stores 140, the same price as k27.
    ''' </summary>
    Private Sub k26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k26.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If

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

        ' Framing and both field writes are reached only when kolor differs from "poler"; the
        ' guard above has already returned otherwise.
        k26.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "trapez SWAROVSKI"
        karnisz.końcówka_1_cena = 140
    End Sub

    ''' <summary>
    ''' Same guard and price as k26. The two differ only in the stored name and in which control is
    ''' framed.
    ''' </summary>
    Private Sub k27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k27.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If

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

        ' Applied last so the reset above cannot undo it; k27 then stays framed until another
        ' handler accepts a click.
        k27.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "radiator SWAROVSKI"
        karnisz.końcówka_1_cena = 140
    End Sub

    ''' <summary>
    ''' Colour-guarded choice priced 40, the same price as k21, k22, k23 and k29.
    ''' </summary>
    Private Sub k28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k28.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If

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

        ' Reached only when kolor is not "poler". Clicking here while it is "poler" leaves the
        ' prior selection framed.
        k28.BorderStyle = BorderStyle.Fixed3D
        karnisz.końcówka_1 = "prostokąt"
        karnisz.końcówka_1_cena = 40
    End Sub

    ''' <summary>
    ''' Colour-guarded and priced 40, like k28.
    ''' </summary>
    Private Sub k29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles k29.Click
        If karnisz.kolor = "poler" Then
            MsgBox("dostępne kolor inox ; antico ; satyna", MsgBoxStyle.Information)
            Exit Sub
        End If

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

        k29.BorderStyle = BorderStyle.Fixed3D
        ' This name begins with the same word as the one k27 stores, yet the prices differ, 40
        ' against 140, so only the full string separates the two choices.
        karnisz.końcówka_1 = "radiator"
        karnisz.końcówka_1_cena = 40
    End Sub

End Class
