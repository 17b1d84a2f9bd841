Public Class admingiris
    ''' <summary>
    ''' Nothing is checked on the click; the key is read only when Timer1 first ticks, 5000 ms
    ''' later.
    ''' </summary>
    Private Sub GunaGradientButton1_Click(sender As Object, e As EventArgs) Handles GunaGradientButton1.Click
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Each stage stops its own timer and starts the next, so each message appears once and in
    ''' order. A correct key reaches the panel after 5000+5000+2000+6000+2000 ms = 20 s.
    ''' The program holds only the key's SHA-256 hash (Base64), so the key can't be read from it.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Convert.ToBase64String(System.Security.Cryptography.SHA256.Create().ComputeHash(System.Text.Encoding.UTF8.GetBytes(GunaLineTextBox1.Text))) = "Qy+AhVU/5uEnh4lSYOZG5M5pXJ8V8l/tm4PkuVlN6+k=" Then
            TextBox1.Text = ("Loading GUI")
            Timer2.Start()
            Timer1.Stop()
        Else
            TextBox1.Text = ("Loading GUI" & vbNewLine & "Loading Assets" & vbNewLine & "Checking Key" & vbNewLine & "Incorrect Key")
            Timer1.Stop()
        End If
        Timer1.Stop()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        TextBox1.Text = ("Loading GUI..." & vbNewLine & "Loading Assets...")
        Timer2.Stop()
        Timer3.Start()
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        TextBox1.Text = ("Loading GUI..." & vbNewLine & "Loading Assets..." & vbNewLine & "Checking Key...")
        Timer3.Stop()
        Timer4.Start()
    End Sub

    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        TextBox1.Text = ("Loading GUI..." & vbNewLine & "Loading Assets..." & vbNewLine & "Checking Key..." & vbNewLine & "Succesfuly Login ")
        Timer4.Stop()
        Timer5.Start()
    End Sub

    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick
        Me.Hide()
        kuladisif.Hide()
        Chatadmin.Show()
        Timer5.Stop()
    End Sub
End Class
