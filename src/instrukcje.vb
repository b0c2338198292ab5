''' <summary>
''' Shows and prints one of five instruction images, chosen by the shared value karnisz.instrukcja,
''' which should hold 1 to 5 before the form opens. On load only the matching picture box is made
''' visible and enabled. Button1 starts printing, and the page handler draws that same box's image,
''' resets the shared value to 0 and closes the form. Load and print each read the value on their
''' own, so changing it while the form is open prints a different image than the one shown.
''' </summary>
Public Class instrukcje

    ' ustawienia drukarki 
    Private cdlPDPrintSetup

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Print raises PrintPage once; HasMorePages is never set, so the job is a single page.
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' A value outside 1 to 5 matches no case, so the page prints blank, the value is not reset
        ' and the form stays open.
        Select Case karnisz.instrukcja
            Case 1
                e.Graphics.DrawImage(PictureBox1.Image, 30, 30)
                ' With instrukcja = 3, PictureBox3's image is drawn at (30, 30). The value is then
                ' set to 0, which matches no case here, so it must be set again before this form
                ' is used.
                karnisz.instrukcja = 0
                Me.Close()
            Case 2
                e.Graphics.DrawImage(PictureBox2.Image, 30, 30)
                karnisz.instrukcja = 0
                Me.Close()
            Case 3
                e.Graphics.DrawImage(PictureBox3.Image, 30, 30)
                karnisz.instrukcja = 0
                Me.Close()
            Case 4
                e.Graphics.DrawImage(PictureBox4.Image, 30, 30)
                karnisz.instrukcja = 0
                Me.Close()
            Case 5
                e.Graphics.DrawImage(PictureBox5.Image, 30, 30)
                karnisz.instrukcja = 0
                Me.Close()
        End Select
    End Sub

    Private Sub instrukcje_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Each case makes exactly one box visible and enabled and hides and disables the other
        ' four. For 2, only PictureBox2 shows. Any other value leaves the designer settings
        ' unchanged.
        Select Case karnisz.instrukcja
            Case 1
                PictureBox1.Visible = True
                PictureBox1.Enabled = True
                PictureBox2.Visible = False
                PictureBox2.Enabled = False
                PictureBox3.Visible = False
                PictureBox3.Enabled = False
                PictureBox4.Visible = False
                PictureBox4.Enabled = False
                PictureBox5.Visible = False
                PictureBox5.Enabled = False
            Case 2
                PictureBox1.Visible = False
                PictureBox1.Enabled = False
                PictureBox2.Visible = True
                PictureBox2.Enabled = True
                PictureBox3.Visible = False
                PictureBox3.Enabled = False
                PictureBox4.Visible = False
                PictureBox4.Enabled = False
                PictureBox5.Visible = False
                PictureBox5.Enabled = False
            Case 3
                PictureBox1.Visible = False
                PictureBox1.Enabled = False
                PictureBox2.Visible = False
                PictureBox2.Enabled = False
                PictureBox3.Visible = True
                PictureBox3.Enabled = True
                PictureBox4.Visible = False
                PictureBox4.Enabled = False
                PictureBox5.Visible = False
                PictureBox5.Enabled = False
            Case 4
                PictureBox1.Visible = False
                PictureBox1.Enabled = False
                PictureBox2.Visible = False
                PictureBox2.Enabled = False
                PictureBox3.Visible = False
                PictureBox3.Enabled = False
                PictureBox4.Visible = True
                PictureBox4.Enabled = True
                PictureBox5.Visible = False
                PictureBox5.Enabled = False
            Case 5
                PictureBox1.Visible = False
                PictureBox1.Enabled = False
                PictureBox2.Visible = False
                PictureBox2.Enabled = False
                PictureBox3.Visible = False
                PictureBox3.Enabled = False
                PictureBox4.Visible = False
                PictureBox4.Enabled = False
                PictureBox5.Visible = True
                PictureBox5.Enabled = True
        End Select
    End Sub
End Class
