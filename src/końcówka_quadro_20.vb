''' <summary>
''' Lets the user pick one of nine end-cap options and passes that choice on to an order form. Each
''' click handler clears the border on all nine option controls, raises a 3D border on the clicked
''' one, and writes the option's name and unit price into the shared karnisz fields. A timer keeps
''' copying the current choice into a summary label. Button2 copies the choice into the
''' Quadro_proste form when karnisz.moduł names that form. Load clears the shared choice, so each
''' opening of the form starts with nothing selected.
''' </summary>
Public Class końcówka_quadro_20

  ''' <summary>
  ''' Option one. Like the eight handlers below, it keeps a fixed order: reset every border, mark
  ''' the clicked control, then store the name and price, so only one control looks selected at a
  ''' time.
  ''' </summary>
  Private Sub k1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k1.Click
    k1.BorderStyle = System.Windows.Forms.BorderStyle.None
    k2.BorderStyle = System.Windows.Forms.BorderStyle.None
    k3.BorderStyle = System.Windows.Forms.BorderStyle.None
    k4.BorderStyle = System.Windows.Forms.BorderStyle.None
    k5.BorderStyle = System.Windows.Forms.BorderStyle.None
    k6.BorderStyle = System.Windows.Forms.BorderStyle.None
    k7.BorderStyle = System.Windows.Forms.BorderStyle.None
    k8.BorderStyle = System.Windows.Forms.BorderStyle.None
    k9.BorderStyle = System.Windows.Forms.BorderStyle.None
    ' Must follow the reset above. The clicked control was cleared with the others a moment
    ' earlier, and this raises it again as the only marked one.
    k1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    karnisz.końcówka_1 = "zaślepka"
    ' Unit price for one piece. The label and the order form both show twice this value, matching
    ' the fixed quantity of two.
    karnisz.końcówka_1_cena = 35
  End Sub

  Private Sub k2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k2.Click
    k1.BorderStyle = System.Windows.Forms.BorderStyle.None
    k2.BorderStyle = System.Windows.Forms.BorderStyle.None
    k3.BorderStyle = System.Windows.Forms.BorderStyle.None
    k4.BorderStyle = System.Windows.Forms.BorderStyle.None
    k5.BorderStyle = System.Windows.Forms.BorderStyle.None
    k6.BorderStyle = System.Windows.Forms.BorderStyle.None
    k7.BorderStyle = System.Windows.Forms.BorderStyle.None
    k8.BorderStyle = System.Windows.Forms.BorderStyle.None
    k9.BorderStyle = System.Windows.Forms.BorderStyle.None
    k2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    karnisz.końcówka_1 = "płaska"
    karnisz.końcówka_1_cena = 35
  End Sub

  Private Sub k3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k3.Click
    k1.BorderStyle = System.Windows.Forms.BorderStyle.None
    k2.BorderStyle = System.Windows.Forms.BorderStyle.None
    k3.BorderStyle = System.Windows.Forms.BorderStyle.None
    k4.BorderStyle = System.Windows.Forms.BorderStyle.None
    k5.BorderStyle = System.Windows.Forms.BorderStyle.None
    k6.BorderStyle = System.Windows.Forms.BorderStyle.None
    k7.BorderStyle = System.Windows.Forms.BorderStyle.None
    k8.BorderStyle = System.Windows.Forms.BorderStyle.None
    k9.BorderStyle = System.Windows.Forms.BorderStyle.None
    k3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    karnisz.końcówka_1 = "kostka"
    karnisz.końcówka_1_cena = 35
  End Sub

  Private Sub k4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k4.Click
    k1.BorderStyle = System.Windows.Forms.BorderStyle.None
    k2.BorderStyle = System.Windows.Forms.BorderStyle.None
    k3.BorderStyle = System.Windows.Forms.BorderStyle.None
    k4.BorderStyle = System.Windows.Forms.BorderStyle.None
    k5.BorderStyle = System.Windows.Forms.BorderStyle.None
    k6.BorderStyle = System.Windows.Forms.BorderStyle.None
    k7.BorderStyle = System.Windows.Forms.BorderStyle.None
    k8.BorderStyle = System.Windows.Forms.BorderStyle.None
    k9.BorderStyle = System.Windows.Forms.BorderStyle.None
    k4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    karnisz.końcówka_1 = "kwadrat nakładany"
    ' Options four to seven share a unit price of 70, double that of the first three.
    karnisz.końcówka_1_cena = 70
  End Sub

  Private Sub k5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k5.Click
    k1.BorderStyle = System.Windows.Forms.BorderStyle.None
    k2.BorderStyle = System.Windows.Forms.BorderStyle.None
    k3.BorderStyle = System.Windows.Forms.BorderStyle.None
    k4.BorderStyle = System.Windows.Forms.BorderStyle.None
    k5.BorderStyle = System.Windows.Forms.BorderStyle.None
    k6.BorderStyle = System.Windows.Forms.BorderStyle.None
    k7.BorderStyle = System.Windows.Forms.BorderStyle.None
    k8.BorderStyle = System.Windows.Forms.BorderStyle.None
    k9.BorderStyle = System.Windows.Forms.BorderStyle.None
    k5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    karnisz.końcówka_1 = "kwadrat"
    karnisz.końcówka_1_cena = 70
  End Sub

  Private Sub k6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k6.Click
    k1.BorderStyle = System.Windows.Forms.BorderStyle.None
    k2.BorderStyle = System.Windows.Forms.BorderStyle.None
    k3.BorderStyle = System.Windows.Forms.BorderStyle.None
    k4.BorderStyle = System.Windows.Forms.BorderStyle.None
    k5.BorderStyle = System.Windows.Forms.BorderStyle.None
    k6.BorderStyle = System.Windows.Forms.BorderStyle.None
    k7.BorderStyle = System.Windows.Forms.BorderStyle.None
    k8.BorderStyle = System.Windows.Forms.BorderStyle.None
    k9.BorderStyle = System.Windows.Forms.BorderStyle.None
    k6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    karnisz.końcówka_1 = "prostokąt nakładany"
    karnisz.końcówka_1_cena = 70
  End Sub

  Private Sub k7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k7.Click
    k1.BorderStyle = System.Windows.Forms.BorderStyle.None
    k2.BorderStyle = System.Windows.Forms.BorderStyle.None
    k3.BorderStyle = System.Windows.Forms.BorderStyle.None
    k4.BorderStyle = System.Windows.Forms.BorderStyle.None
    k5.BorderStyle = System.Windows.Forms.BorderStyle.None
    k6.BorderStyle = System.Windows.Forms.BorderStyle.None
    k7.BorderStyle = System.Windows.Forms.BorderStyle.None
    k8.BorderStyle = System.Windows.Forms.BorderStyle.None
    k9.BorderStyle = System.Windows.Forms.BorderStyle.None
    k7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    karnisz.końcówka_1 = "prostokąt"
    karnisz.końcówka_1_cena = 70
  End Sub

  Private Sub k8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k8.Click
    k1.BorderStyle = System.Windows.Forms.BorderStyle.None
    k2.BorderStyle = System.Windows.Forms.BorderStyle.None
    k3.BorderStyle = System.Windows.Forms.BorderStyle.None
    k4.BorderStyle = System.Windows.Forms.BorderStyle.None
    k5.BorderStyle = System.Windows.Forms.BorderStyle.None
    k6.BorderStyle = System.Windows.Forms.BorderStyle.None
    k7.BorderStyle = System.Windows.Forms.BorderStyle.None
    k8.BorderStyle = System.Windows.Forms.BorderStyle.None
    k9.BorderStyle = System.Windows.Forms.BorderStyle.None
    k8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    karnisz.końcówka_1 = "prostokąt nakładany SWAROVSKI"
    ' The highest unit price here. A set of two comes to 380 in both the label and the order form.
    karnisz.końcówka_1_cena = 190
  End Sub

  Private Sub k9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k9.Click
    k1.BorderStyle = System.Windows.Forms.BorderStyle.None
    k2.BorderStyle = System.Windows.Forms.BorderStyle.None
    k3.BorderStyle = System.Windows.Forms.BorderStyle.None
    k4.BorderStyle = System.Windows.Forms.BorderStyle.None
    k5.BorderStyle = System.Windows.Forms.BorderStyle.None
    k6.BorderStyle = System.Windows.Forms.BorderStyle.None
    k7.BorderStyle = System.Windows.Forms.BorderStyle.None
    k8.BorderStyle = System.Windows.Forms.BorderStyle.None
    k9.BorderStyle = System.Windows.Forms.BorderStyle.None
    k9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    karnisz.końcówka_1 = "kwadrat nakładany SWAROVSKI"
    karnisz.końcówka_1_cena = 190
  End Sub

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    ' An empty name means no option was clicked since Load cleared it, so the user is asked to
    ' choose and the form stays open.
    If karnisz.końcówka_1 = "" Then
      MsgBox("Proszę wybrać rodzaj końcówki", MsgBoxStyle.Information)
    Else
      ' Only "Quadro_proste" is handled. For any other value of karnisz.moduł nothing is copied
      ' and the form does not close.
      Select Case karnisz.moduł
        Case "Quadro_proste"
          My.Forms.Quadro_proste.końcówka_1_txt.Text = karnisz.końcówka_1
          ' Quantity is fixed at two to match the doubled price on the next line.
          My.Forms.Quadro_proste.końcówka_1_ilość_txt.Text = "2"
          ' The numeric product is converted to text on assignment. For "kwadrat" at 70 this
          ' writes "140".
          My.Forms.Quadro_proste.końcówka_1_cena_txt.Text = karnisz.końcówka_1_cena * 2
          ' Closing happens only after the three fields are filled, so the target form already
          ' holds the choice when this one disappears.
          Me.Close()
      End Select
    End If
  End Sub

  ''' <summary>
  ''' Polls the shared fields instead of being told of each click, so the summary catches up on the
  ''' next tick after any handler changes karnisz.
  ''' </summary>
  Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    ' Skipping the update while nothing is chosen leaves the label blank, as Load set it.
    If karnisz.końcówka_1 <> "" Then
      ' Two spaces separate the parts. For option nine the label reads "kwadrat nakładany
      ' SWAROVSKI  380  zł/kpl. 2szt.".
      rodzaj_końcówki_1_txt.Text = karnisz.końcówka_1 & "  " & karnisz.końcówka_1_cena * 2 & "  zł/kpl. 2szt."
    End If
  End Sub

  Private Sub końcówka_quadro_20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' The window title is taken from karnisz.kolor each time the form loads.
    Me.Text = karnisz.kolor
    ' Cleared together with the name below, so the label and the empty-choice check in Button2
    ' agree at start.
    rodzaj_końcówki_1_txt.Text = ""
    ' Clears any choice left in the shared field from an earlier use. The price field is not
    ' reset, but nothing here reads it until a click sets both again.
    karnisz.końcówka_1 = ""

  End Sub
End Class
