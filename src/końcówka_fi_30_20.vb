' Lets the user choose end pieces for two rods by clicking picture controls, and records each
' choice's name and unit price in fields on karnisz. Load clears both stored choices and their
' text boxes, titles the form with karnisz.kolor, labels the two rods from the bieg and fi values,
' and paints certain z controls red depending on kolor, moduł and uchwyt_rodzaj. Each click
' handler clears the borders of its whole group before giving the clicked control a Fixed3D
' border, so only that control stays highlighted. Some handlers show an availability message
' instead, when moduł, kolor or uchwyt_rodzaj rule the piece out. Two timers read the stored name
' and price back from karnisz and show the name with the price for a pair, so the text boxes
' follow the karnisz state rather than the clicks themselves.
Partial Public Class końcówka_fi_30_20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects piece k9 for the first rod with no availability checks. The 60 stored below is a
    ''' unit price, which Timer1 doubles to 120 for display.
    ''' </summary>
    Private Sub k9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k9.Click


        ' All twenty borders are cleared, the clicked control's own included, before Fixed3D is
        ' set. After this handler exactly one control among k1 to k20 shows a border, whichever
        ' was highlighted before.
        Me.k1.BorderStyle = BorderStyle.None
        Me.k2.BorderStyle = BorderStyle.None
        Me.k3.BorderStyle = BorderStyle.None
        Me.k4.BorderStyle = BorderStyle.None
        Me.k5.BorderStyle = BorderStyle.None
        Me.k6.BorderStyle = BorderStyle.None
        Me.k7.BorderStyle = BorderStyle.None
        Me.k8.BorderStyle = BorderStyle.None
        Me.k9.BorderStyle = BorderStyle.None
        Me.k10.BorderStyle = BorderStyle.None
        Me.k11.BorderStyle = BorderStyle.None
        Me.k12.BorderStyle = BorderStyle.None
        Me.k13.BorderStyle = BorderStyle.None
        Me.k14.BorderStyle = BorderStyle.None
        Me.k15.BorderStyle = BorderStyle.None
        Me.k16.BorderStyle = BorderStyle.None
        Me.k17.BorderStyle = BorderStyle.None
        Me.k18.BorderStyle = BorderStyle.None
        Me.k19.BorderStyle = BorderStyle.None
        Me.k20.BorderStyle = BorderStyle.None

        Me.k9.BorderStyle = BorderStyle.Fixed3D

        ' The name and unit price are written together, so the next Timer1 tick shows "ul szkło
        ' pomarańczowe  120  zł/kpl. 2szt.". A later click on another first-rod piece overwrites
        ' both fields.
        karnisz.końcówka_1 = "ul szkło pomarańczowe"
        karnisz.końcówka_1_cena = 60

    End Sub

    ''' <summary>
    ''' Selects piece k10 for the first rod unconditionally. Its unit price of 290 is displayed as
    ''' 580 for a set of two.
    ''' </summary>
    Private Sub k10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k10.Click

        Me.k1.BorderStyle = BorderStyle.None
        Me.k2.BorderStyle = BorderStyle.None
        Me.k3.BorderStyle = BorderStyle.None
        Me.k4.BorderStyle = BorderStyle.None
        Me.k5.BorderStyle = BorderStyle.None
        Me.k6.BorderStyle = BorderStyle.None
        Me.k7.BorderStyle = BorderStyle.None
        Me.k8.BorderStyle = BorderStyle.None
        Me.k9.BorderStyle = BorderStyle.None
        Me.k10.BorderStyle = BorderStyle.None
        Me.k11.BorderStyle = BorderStyle.None
        Me.k12.BorderStyle = BorderStyle.None
        Me.k13.BorderStyle = BorderStyle.None
        Me.k14.BorderStyle = BorderStyle.None
        Me.k15.BorderStyle = BorderStyle.None
        Me.k16.BorderStyle = BorderStyle.None
        Me.k17.BorderStyle = BorderStyle.None
        Me.k18.BorderStyle = BorderStyle.None
        Me.k19.BorderStyle = BorderStyle.None
        Me.k20.BorderStyle = BorderStyle.None

        Me.k10.BorderStyle = BorderStyle.Fixed3D

        ' These values replace whatever first-rod piece was stored before. Only the latest click
        ' counts toward karnisz.końcówka_1.
        karnisz.końcówka_1 = "kula ø 50 SWAROVSKI"
        karnisz.końcówka_1_cena = 290


    End Sub

    ''' <summary>
    ''' Selects piece k11 for the first rod unconditionally, at a unit price of 220 (440 shown for
    ''' two).
    ''' </summary>
    Private Sub k11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k11.Click

        Me.k1.BorderStyle = BorderStyle.None
        Me.k2.BorderStyle = BorderStyle.None
        Me.k3.BorderStyle = BorderStyle.None
        Me.k4.BorderStyle = BorderStyle.None
        Me.k5.BorderStyle = BorderStyle.None
        Me.k6.BorderStyle = BorderStyle.None
        Me.k7.BorderStyle = BorderStyle.None
        Me.k8.BorderStyle = BorderStyle.None
        Me.k9.BorderStyle = BorderStyle.None
        Me.k10.BorderStyle = BorderStyle.None
        Me.k11.BorderStyle = BorderStyle.None
        Me.k12.BorderStyle = BorderStyle.None
        Me.k13.BorderStyle = BorderStyle.None
        Me.k14.BorderStyle = BorderStyle.None
        Me.k15.BorderStyle = BorderStyle.None
        Me.k16.BorderStyle = BorderStyle.None
        Me.k17.BorderStyle = BorderStyle.None
        Me.k18.BorderStyle = BorderStyle.None
        Me.k19.BorderStyle = BorderStyle.None
        Me.k20.BorderStyle = BorderStyle.None

        Me.k11.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "półkula SWAROVSKI"
        karnisz.końcówka_1_cena = 220


    End Sub

    ''' <summary>
    ''' Selects piece k12 for the first rod, unless the chosen module rules it out.
    ''' </summary>
    Private Sub k12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k12.Click


        ' For the techno_proste module only a message is shown. The borders and the stored
        ' karnisz.końcówka_1 values are left untouched, so the previously chosen piece, if any,
        ' stays selected and priced.
        If karnisz.moduł = "techno_proste" Then

            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & "kolor antico ; satyna", MsgBoxStyle.Information)
        Else


            ' This reset runs only in the allowed branch, so a refused click never removes the
            ' current highlight.
            Me.k1.BorderStyle = BorderStyle.None
            Me.k2.BorderStyle = BorderStyle.None
            Me.k3.BorderStyle = BorderStyle.None
            Me.k4.BorderStyle = BorderStyle.None
            Me.k5.BorderStyle = BorderStyle.None
            Me.k6.BorderStyle = BorderStyle.None
            Me.k7.BorderStyle = BorderStyle.None
            Me.k8.BorderStyle = BorderStyle.None
            Me.k9.BorderStyle = BorderStyle.None
            Me.k10.BorderStyle = BorderStyle.None
            Me.k11.BorderStyle = BorderStyle.None
            Me.k12.BorderStyle = BorderStyle.None
            Me.k13.BorderStyle = BorderStyle.None
            Me.k14.BorderStyle = BorderStyle.None
            Me.k15.BorderStyle = BorderStyle.None
            Me.k16.BorderStyle = BorderStyle.None
            Me.k17.BorderStyle = BorderStyle.None
            Me.k18.BorderStyle = BorderStyle.None
            Me.k19.BorderStyle = BorderStyle.None
            Me.k20.BorderStyle = BorderStyle.None

            Me.k12.BorderStyle = BorderStyle.Fixed3D

            ' A unit price of 25 appears as 50 in the first rod's text box on the next Timer1
            ' tick.
            karnisz.końcówka_1 = "gładka"
            karnisz.końcówka_1_cena = 25


        End If

    End Sub

    ''' <summary>
    ''' Selects piece k13 for the first rod with no checks, at 60 per piece (120 per pair).
    ''' </summary>
    Private Sub k13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k13.Click

        Me.k1.BorderStyle = BorderStyle.None
        Me.k2.BorderStyle = BorderStyle.None
        Me.k3.BorderStyle = BorderStyle.None
        Me.k4.BorderStyle = BorderStyle.None
        Me.k5.BorderStyle = BorderStyle.None
        Me.k6.BorderStyle = BorderStyle.None
        Me.k7.BorderStyle = BorderStyle.None
        Me.k8.BorderStyle = BorderStyle.None
        Me.k9.BorderStyle = BorderStyle.None
        Me.k10.BorderStyle = BorderStyle.None
        Me.k11.BorderStyle = BorderStyle.None
        Me.k12.BorderStyle = BorderStyle.None
        Me.k13.BorderStyle = BorderStyle.None
        Me.k14.BorderStyle = BorderStyle.None
        Me.k15.BorderStyle = BorderStyle.None
        Me.k16.BorderStyle = BorderStyle.None
        Me.k17.BorderStyle = BorderStyle.None
        Me.k18.BorderStyle = BorderStyle.None
        Me.k19.BorderStyle = BorderStyle.None
        Me.k20.BorderStyle = BorderStyle.None

        Me.k13.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "ceramika melon czerwień"
        karnisz.końcówka_1_cena = 60


    End Sub

    ''' <summary>
    ''' Selects piece k14 for the first rod after two checks, applied in order.
    ''' </summary>
    Private Sub k14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k14.Click


        ' The module is tested first. A techno_proste choice gets this message even when kolor is
        ' also "poler", so the kolor message below is never reached in that case.
        If karnisz.moduł = "techno_proste" Then

            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & "kolor antico ; satyna", MsgBoxStyle.Information)

        Else


            ' Only reached for modules other than techno_proste. The "poler" colour also refuses
            ' the piece and leaves the previous selection in place.
            If karnisz.kolor = "poler" Then
                MsgBox("dostępne kolor antico ; satyna", MsgBoxStyle.Information)


            Else


                Me.k1.BorderStyle = BorderStyle.None
                Me.k2.BorderStyle = BorderStyle.None
                Me.k3.BorderStyle = BorderStyle.None
                Me.k4.BorderStyle = BorderStyle.None
                Me.k5.BorderStyle = BorderStyle.None
                Me.k6.BorderStyle = BorderStyle.None
                Me.k7.BorderStyle = BorderStyle.None
                Me.k8.BorderStyle = BorderStyle.None
                Me.k9.BorderStyle = BorderStyle.None
                Me.k10.BorderStyle = BorderStyle.None
                Me.k11.BorderStyle = BorderStyle.None
                Me.k12.BorderStyle = BorderStyle.None
                Me.k13.BorderStyle = BorderStyle.None
                Me.k14.BorderStyle = BorderStyle.None
                Me.k15.BorderStyle = BorderStyle.None
                Me.k16.BorderStyle = BorderStyle.None
                Me.k17.BorderStyle = BorderStyle.None
                Me.k18.BorderStyle = BorderStyle.None
                Me.k19.BorderStyle = BorderStyle.None
                Me.k20.BorderStyle = BorderStyle.None

                Me.k14.BorderStyle = BorderStyle.Fixed3D

                ' Stored only when both checks pass. 50 per piece shows as 100 for the pair.
                karnisz.końcówka_1 = "talia art-deco"
                karnisz.końcówka_1_cena = 50


            End If
        End If

    End Sub

    ''' <summary>
    ''' Selects piece k15 for the first rod unconditionally, at 60 per piece (120 per pair).
    ''' </summary>
    Private Sub k15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k15.Click

        Me.k1.BorderStyle = BorderStyle.None
        Me.k2.BorderStyle = BorderStyle.None
        Me.k3.BorderStyle = BorderStyle.None
        Me.k4.BorderStyle = BorderStyle.None
        Me.k5.BorderStyle = BorderStyle.None
        Me.k6.BorderStyle = BorderStyle.None
        Me.k7.BorderStyle = BorderStyle.None
        Me.k8.BorderStyle = BorderStyle.None
        Me.k9.BorderStyle = BorderStyle.None
        Me.k10.BorderStyle = BorderStyle.None
        Me.k11.BorderStyle = BorderStyle.None
        Me.k12.BorderStyle = BorderStyle.None
        Me.k13.BorderStyle = BorderStyle.None
        Me.k14.BorderStyle = BorderStyle.None
        Me.k15.BorderStyle = BorderStyle.None
        Me.k16.BorderStyle = BorderStyle.None
        Me.k17.BorderStyle = BorderStyle.None
        Me.k18.BorderStyle = BorderStyle.None
        Me.k19.BorderStyle = BorderStyle.None
        Me.k20.BorderStyle = BorderStyle.None

        Me.k15.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "kula szkło mrożone"
        karnisz.końcówka_1_cena = 60


    End Sub

    ''' <summary>
    ''' Selects piece k16 for the first rod unconditionally, at 60 per piece (120 per pair).
    ''' </summary>
    Private Sub k16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k16.Click


        Me.k1.BorderStyle = BorderStyle.None
        Me.k2.BorderStyle = BorderStyle.None
        Me.k3.BorderStyle = BorderStyle.None
        Me.k4.BorderStyle = BorderStyle.None
        Me.k5.BorderStyle = BorderStyle.None
        Me.k6.BorderStyle = BorderStyle.None
        Me.k7.BorderStyle = BorderStyle.None
        Me.k8.BorderStyle = BorderStyle.None
        Me.k9.BorderStyle = BorderStyle.None
        Me.k10.BorderStyle = BorderStyle.None
        Me.k11.BorderStyle = BorderStyle.None
        Me.k12.BorderStyle = BorderStyle.None
        Me.k13.BorderStyle = BorderStyle.None
        Me.k14.BorderStyle = BorderStyle.None
        Me.k15.BorderStyle = BorderStyle.None
        Me.k16.BorderStyle = BorderStyle.None
        Me.k17.BorderStyle = BorderStyle.None
        Me.k18.BorderStyle = BorderStyle.None
        Me.k19.BorderStyle = BorderStyle.None
        Me.k20.BorderStyle = BorderStyle.None

        Me.k16.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "ul szkło zielone"
        karnisz.końcówka_1_cena = 60


    End Sub

    ''' <summary>
    ''' Selects piece k17 for the first rod unless the module is techno_proste.
    ''' </summary>
    Private Sub k17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k17.Click


        ' Same refusal rule as k12, but its message also lists poler among the colours. Nothing is
        ' reset or stored when it shows.
        If karnisz.moduł = "techno_proste" Then

            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & "kolor poler antico ; satyna", MsgBoxStyle.Information)

        Else

            Me.k1.BorderStyle = BorderStyle.None
            Me.k2.BorderStyle = BorderStyle.None
            Me.k3.BorderStyle = BorderStyle.None
            Me.k4.BorderStyle = BorderStyle.None
            Me.k5.BorderStyle = BorderStyle.None
            Me.k6.BorderStyle = BorderStyle.None
            Me.k7.BorderStyle = BorderStyle.None
            Me.k8.BorderStyle = BorderStyle.None
            Me.k9.BorderStyle = BorderStyle.None
            Me.k10.BorderStyle = BorderStyle.None
            Me.k11.BorderStyle = BorderStyle.None
            Me.k12.BorderStyle = BorderStyle.None
            Me.k13.BorderStyle = BorderStyle.None
            Me.k14.BorderStyle = BorderStyle.None
            Me.k15.BorderStyle = BorderStyle.None
            Me.k16.BorderStyle = BorderStyle.None
            Me.k17.BorderStyle = BorderStyle.None
            Me.k18.BorderStyle = BorderStyle.None
            Me.k19.BorderStyle = BorderStyle.None
            Me.k20.BorderStyle = BorderStyle.None

            ' Fixed3D goes on only after the reset loop-equivalent above, so k17 ends as the
            ' single bordered control.
            Me.k17.BorderStyle = BorderStyle.Fixed3D

            karnisz.końcówka_1 = "talia ozdobna"
            karnisz.końcówka_1_cena = 50


        End If

    End Sub

    ''' <summary>
    ''' Selects piece k18 for the first rod after checking the module, then the mounting type.
    ''' </summary>
    Private Sub k18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k18.Click


        If karnisz.moduł = "techno_proste" Then

            MsgBox("dostępne w kolekcji CLASSIC ; ART-DECO" & vbLf & "kolor antico ; satyna", MsgBoxStyle.Information)

        Else

            ' Holder type 5 is tested only when the module is not techno_proste. It refuses this
            ' piece with its own message and keeps the previous selection.
            If karnisz.uchwyt_rodzaj = 5 Then

                MsgBox("dostępne na rurę", MsgBoxStyle.Information)


            Else


                Me.k1.BorderStyle = BorderStyle.None
                Me.k2.BorderStyle = BorderStyle.None
                Me.k3.BorderStyle = BorderStyle.None
                Me.k4.BorderStyle = BorderStyle.None
                Me.k5.BorderStyle = BorderStyle.None
                Me.k6.BorderStyle = BorderStyle.None
                Me.k7.BorderStyle = BorderStyle.None
                Me.k8.BorderStyle = BorderStyle.None
                Me.k9.BorderStyle = BorderStyle.None
                Me.k10.BorderStyle = BorderStyle.None
                Me.k11.BorderStyle = BorderStyle.None
                Me.k12.BorderStyle = BorderStyle.None
                Me.k13.BorderStyle = BorderStyle.None
                Me.k14.BorderStyle = BorderStyle.None
                Me.k15.BorderStyle = BorderStyle.None
                Me.k16.BorderStyle = BorderStyle.None
                Me.k17.BorderStyle = BorderStyle.None
                Me.k18.BorderStyle = BorderStyle.None
                Me.k19.BorderStyle = BorderStyle.None
                Me.k20.BorderStyle = BorderStyle.None

                Me.k18.BorderStyle = BorderStyle.Fixed3D

                ' A unit price of 25 is displayed as 50 per pair.
                karnisz.końcówka_1 = "ozdobna"
                karnisz.końcówka_1_cena = 25


            End If
        End If
    End Sub

    ''' <summary>
    ''' Selects piece k19 for the first rod unconditionally, at 50 per piece (100 per pair).
    ''' </summary>
    Private Sub k19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k19.Click

        Me.k1.BorderStyle = BorderStyle.None
        Me.k2.BorderStyle = BorderStyle.None
        Me.k3.BorderStyle = BorderStyle.None
        Me.k4.BorderStyle = BorderStyle.None
        Me.k5.BorderStyle = BorderStyle.None
        Me.k6.BorderStyle = BorderStyle.None
        Me.k7.BorderStyle = BorderStyle.None
        Me.k8.BorderStyle = BorderStyle.None
        Me.k9.BorderStyle = BorderStyle.None
        Me.k10.BorderStyle = BorderStyle.None
        Me.k11.BorderStyle = BorderStyle.None
        Me.k12.BorderStyle = BorderStyle.None
        Me.k13.BorderStyle = BorderStyle.None
        Me.k14.BorderStyle = BorderStyle.None
        Me.k15.BorderStyle = BorderStyle.None
        Me.k16.BorderStyle = BorderStyle.None
        Me.k17.BorderStyle = BorderStyle.None
        Me.k18.BorderStyle = BorderStyle.None
        Me.k19.BorderStyle = BorderStyle.None
        Me.k20.BorderStyle = BorderStyle.None

        Me.k19.BorderStyle = BorderStyle.Fixed3D

        karnisz.końcówka_1 = "kula"
        karnisz.końcówka_1_cena = 50

    End Sub

    ''' <summary>
    ''' Mirrors Timer1 for the second rod, reading karnisz.końcówka_2 and its price instead of the
    ''' first-rod fields.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' While no second-rod piece is stored, which is the case right after Load, the text box is
        ' left as it is, so it stays empty rather than showing a bare price.
        If karnisz.końcówka_2 <> "" Then

            ' The price is doubled before the & concatenation turns it into text. For example, the
            ' 50 stored by k2_33 appears as 100 followed by "  zł/kpl. 2szt.".
            Me.rodzaj_końcówki_2_txt.Text = karnisz.końcówka_2 & "  " & karnisz.końcówka_2_cena * 2 & "  zł/kpl. 2szt."

        End If


    End Sub

    ''' <summary>
    ''' Refreshes the first rod's text box from karnisz on every tick, so any handler that writes
    ''' końcówka_1 is reflected without updating the box itself.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The empty-name check keeps the box blank after Load until a first-rod piece has been
        ' chosen.
        If karnisz.końcówka_1 <> "" Then

            ' With a stored price of 290 the box reads the name, two spaces, 580, then "  zł/kpl.
            ' 2szt.".
            Me.rodzaj_końcówki_1_txt.Text = karnisz.końcówka_1 & "  " & karnisz.końcówka_1_cena * 2 & "  zł/kpl. 2szt."

        End If

    End Sub

    ''' <summary>
    ''' Initialises the form from the karnisz state before any click, so it must run before the
    ''' handlers and timers are meaningful.
    ''' </summary>
    Private Sub końcówka_fi_30_20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = karnisz.kolor

        ' Both stored choices and their text boxes are emptied on every load. This way a piece
        ' chosen on an earlier visit is neither shown nor kept, and the timers stay silent until a
        ' new click.
        Me.rodzaj_końcówki_1_txt.Text = ""
        karnisz.końcówka_1 = ""

        Me.rodzaj_końcówki_2_txt.Text = ""
        karnisz.końcówka_2 = ""

        ' Each rod label joins its bieg and fi values with a space, followed by which rod it is.
        ' The second line does the same for the second rod.
        rura1Label.Text = karnisz.bieg_1 + " " + karnisz.fi_1 + ", pierwsza"
        rura2Label.Text = karnisz.bieg_2 + " " + karnisz.fi_2 + ", druga"

        ' The three checks below are independent and each only sets Red. Controls named in more
        ' than one of them, such as z4, z14, z2_15 or z2_17, simply end up red. No branch here
        ' gives any control a different colour.
        If karnisz.kolor = "poler" Then

            Me.z4.BackColor = System.Drawing.Color.Red

            Me.z14.BackColor = System.Drawing.Color.Red

            Me.z2_1.BackColor = System.Drawing.Color.Red

            Me.z2_5.BackColor = System.Drawing.Color.Red
            Me.z2_6.BackColor = System.Drawing.Color.Red
            Me.z2_7.BackColor = System.Drawing.Color.Red
            Me.z2_8.BackColor = System.Drawing.Color.Red
            Me.z2_9.BackColor = System.Drawing.Color.Red
            Me.z2_10.BackColor = System.Drawing.Color.Red
            Me.z2_11.BackColor = System.Drawing.Color.Red
            Me.z2_12.BackColor = System.Drawing.Color.Red

            Me.z2_15.BackColor = System.Drawing.Color.Red
            Me.z2_17.BackColor = System.Drawing.Color.Red

            Me.z2_27.BackColor = System.Drawing.Color.Red
            Me.z2_28.BackColor = System.Drawing.Color.Red
            Me.z2_29.BackColor = System.Drawing.Color.Red
            Me.z2_30.BackColor = System.Drawing.Color.Red


        End If

        ' Applied whether or not the poler block ran, so with both conditions true the red set is
        ' the union of the two lists.
        If karnisz.moduł = "techno_proste" Then

            Me.z4.BackColor = System.Drawing.Color.Red

            Me.z12.BackColor = System.Drawing.Color.Red
            Me.z14.BackColor = System.Drawing.Color.Red
            Me.z17.BackColor = System.Drawing.Color.Red
            Me.z18.BackColor = System.Drawing.Color.Red

            Me.z2_13.BackColor = System.Drawing.Color.Red
            Me.z2_14.BackColor = System.Drawing.Color.Red
            Me.z2_15.BackColor = System.Drawing.Color.Red
            Me.z2_16.BackColor = System.Drawing.Color.Red
            Me.z2_17.BackColor = System.Drawing.Color.Red


        End If


        ' Holder type 4 marks a further set of second-rod controls red. This is separate from the
        ' type 5 refusal in k18_Click, which shows a message instead.
        If karnisz.uchwyt_rodzaj = 4 Then
            Me.z2_1.BackColor = System.Drawing.Color.Red
            Me.z2_14.BackColor = System.Drawing.Color.Red
            Me.z2_16.BackColor = System.Drawing.Color.Red
            Me.z2_17.BackColor = System.Drawing.Color.Red
        End If


    End Sub

#Region "końcówki linka 2,,!!"


    ''' <summary>
    ''' Selects piece k2_33 for the second rod. It resets borders only across k2_1 to k2_33, leaving
    ''' the k1 to k20 highlight untouched.
    ''' </summary>
    Private Sub k2_33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2_33.Click
        Me.k2_1.BorderStyle = BorderStyle.None
        Me.k2_2.BorderStyle = BorderStyle.None
        Me.k2_3.BorderStyle = BorderStyle.None
        Me.k2_4.BorderStyle = BorderStyle.None
        Me.k2_5.BorderStyle = BorderStyle.None
        Me.k2_6.BorderStyle = BorderStyle.None
        Me.k2_7.BorderStyle = BorderStyle.None
        Me.k2_8.BorderStyle = BorderStyle.None
        Me.k2_9.BorderStyle = BorderStyle.None
        Me.k2_10.BorderStyle = BorderStyle.None
        Me.k2_11.BorderStyle = BorderStyle.None
        Me.k2_12.BorderStyle = BorderStyle.None
        Me.k2_13.BorderStyle = BorderStyle.None
        Me.k2_14.BorderStyle = BorderStyle.None
        Me.k2_15.BorderStyle = BorderStyle.None
        Me.k2_16.BorderStyle = BorderStyle.None
        Me.k2_17.BorderStyle = BorderStyle.None
        Me.k2_18.BorderStyle = BorderStyle.None
        Me.k2_19.BorderStyle = BorderStyle.None
        Me.k2_20.BorderStyle = BorderStyle.None
        Me.k2_21.BorderStyle = BorderStyle.None
        Me.k2_22.BorderStyle = BorderStyle.None
        Me.k2_23.BorderStyle = BorderStyle.None
        Me.k2_24.BorderStyle = BorderStyle.None
        Me.k2_25.BorderStyle = BorderStyle.None
        Me.k2_26.BorderStyle = BorderStyle.None
        Me.k2_27.BorderStyle = BorderStyle.None
        Me.k2_28.BorderStyle = BorderStyle.None
        Me.k2_29.BorderStyle = BorderStyle.None
        Me.k2_30.BorderStyle = BorderStyle.None
        Me.k2_31.BorderStyle = BorderStyle.None
        Me.k2_32.BorderStyle = BorderStyle.None
        Me.k2_33.BorderStyle = BorderStyle.None

        Me.k2_33.BorderStyle = BorderStyle.Fixed3D

        ' Writes the second-rod fields that Timer2 reads. A unit price of 50 is shown as 100 per
        ' pair.
        karnisz.końcówka_2 = "kula czkło zieleń"
        karnisz.końcówka_2_cena = 50


    End Sub


    ''' <summary>
    ''' Selects piece k20 for the first rod unconditionally. It resets the k1 to k20 group and
    ''' writes końcówka_1, not the second-rod fields.
    ''' </summary>
    Private Sub k20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k20.Click

        Me.k1.BorderStyle = BorderStyle.None
        Me.k2.BorderStyle = BorderStyle.None
        Me.k3.BorderStyle = BorderStyle.None
        Me.k4.BorderStyle = BorderStyle.None
        Me.k5.BorderStyle = BorderStyle.None
        Me.k6.BorderStyle = BorderStyle.None
        Me.k7.BorderStyle = BorderStyle.None
        Me.k8.BorderStyle = BorderStyle.None
        Me.k9.BorderStyle = BorderStyle.None
        Me.k10.BorderStyle = BorderStyle.None
        Me.k11.BorderStyle = BorderStyle.None
        Me.k12.BorderStyle = BorderStyle.None
        Me.k13.BorderStyle = BorderStyle.None
        Me.k14.BorderStyle = BorderStyle.None
        Me.k15.BorderStyle = BorderStyle.None
        Me.k16.BorderStyle = BorderStyle.None
        Me.k17.BorderStyle = BorderStyle.None
        Me.k18.BorderStyle = BorderStyle.None
        Me.k19.BorderStyle = BorderStyle.None
        Me.k20.BorderStyle = BorderStyle.None

        Me.k20.BorderStyle = BorderStyle.Fixed3D

        ' The unit price of 390 is shown by Timer1 as 780 for a set of two.
        karnisz.końcówka_1 = "kula ø 60 SWAROVSKI"
        karnisz.końcówka_1_cena = 390

    End Sub

#End Region


    Private Sub PictureBox42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles z20.Click

    End Sub

    Private Sub z14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles z14.Click

    End Sub
End Class
