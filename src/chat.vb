''' <summary>
''' Shows one child form at a time inside the Anamenuparca panel. Each handler marks its clicked
''' icon Gainsboro and the other icons butonrenkleri.renk1, then passes a newly created form to
''' OpenChildForm. OpenChildForm closes the previously shown form before embedding the new one.
''' </summary>
Public Class chat
    ''' <summary>
    ''' Stays Nothing until the first switch.
    ''' </summary>
    Dim currentChildform As Form  ' menudeki sekmeler arasında geçiş yapmak için 

    Private Sub OpenChildForm(childForm As Form)
        If currentChildform IsNot Nothing Then   ' eğer zateyn birbaşka pencereye geçerde eski formu kapatır
            currentChildform.Close()
        End If
        currentChildform = childForm
        ' A form must stop being top-level before it can be added to another control's Controls
        ' collection; otherwise Add throws.
        childForm.TopLevel = False
        childForm.FormBorderStyle = FormBorderStyle.None
        ' Fills the panel and follows its size.
        childForm.Dock = DockStyle.Fill
        Anamenuparca.Controls.Add(childForm)
        ' The panel's Tag also points at the form now shown.
        Anamenuparca.Tag = childForm
        ' Keeps the new form above any other controls already in the panel.
        childForm.BringToFront()
        childForm.Show()
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Anamenuparca_Paint(sender As Object, e As PaintEventArgs) Handles Anamenuparca.Paint

    End Sub

    Private Sub Ayarlar_Click(sender As Object, e As EventArgs) Handles ayarlar.Click
        market.IconColor = butonrenkleri.renk1
        ayarlar.IconColor = Color.Gainsboro
        sohbet.IconColor = butonrenkleri.renk1

        OpenChildForm(New ayarlarmenu())
    End Sub

    Private Sub Market_Click(sender As Object, e As EventArgs) Handles market.Click
        market.IconColor = Color.Gainsboro
        ayarlar.IconColor = butonrenkleri.renk1
        sohbet.IconColor = butonrenkleri.renk1

        OpenChildForm(New marketmenu())
    End Sub

    Private Sub Sohbet_Click(sender As Object, e As EventArgs)
        market.IconColor = butonrenkleri.renk1
        ayarlar.IconColor = butonrenkleri.renk1
        sohbet.IconColor = Color.Gainsboro

        OpenChildForm(New sohbetmenu())
    End Sub

    ''' <summary>
    ''' Every click builds a fresh form instance, so any state left in the closed previous form is
    ''' not carried over.
    ''' </summary>
    Private Sub IconPictureBox1_Click(sender As Object, e As EventArgs) Handles ıconPictureBox1.Click
        ıconPictureBox1.IconColor = Color.Gainsboro
        ıconPictureBox2.IconColor = butonrenkleri.renk1
        sohbet.IconColor = butonrenkleri.renk1
        OpenChildForm(New marketmenu())
    End Sub

    Private Sub Sohbet_Click_1(sender As Object, e As EventArgs) Handles sohbet.Click
        ıconPictureBox1.IconColor = butonrenkleri.renk1
        ıconPictureBox2.IconColor = butonrenkleri.renk1
        sohbet.IconColor = Color.Gainsboro

        OpenChildForm(New sohbetmenu())
    End Sub

    Private Sub IconPictureBox2_Click(sender As Object, e As EventArgs) Handles ıconPictureBox2.Click
        ıconPictureBox2.IconColor = Color.Gainsboro
        ıconPictureBox1.IconColor = butonrenkleri.renk1
        sohbet.IconColor = butonrenkleri.renk1

        OpenChildForm(New ayarlarmenu())
    End Sub

    Private Sub GunaControlBox6_Click(sender As Object, e As EventArgs) Handles GunaControlBox6.Click
        ' Ends the whole application, not just this form.
        Application.Exit()
    End Sub
End Class
