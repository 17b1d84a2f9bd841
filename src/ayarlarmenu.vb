''' <summary>
''' On load, takes Label11's text from the default My.Forms instance of this form.
''' </summary>
Public Class ayarlarmenu
    Private Sub ayarlarmenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label11.Text = My.Forms.ayarlarmenu.Label11.Text
    End Sub
End Class
