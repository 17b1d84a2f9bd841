Imports System.Net
Public Class kuladisif
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub GunaControlBox1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' LinkLabel1 only shows Panel2 and leaves Panel1 as it is, while LinkLabel2 below both shows
    ''' Panel1 and hides Panel2.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Panel2.Visible = True
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Panel1.Visible = True
        Panel2.Visible = False
    End Sub

    ''' <summary>
    ''' Timer1 is started before the uploads, so the append in Timer1_Tick runs on the next tick
    ''' even if an upload here fails. Each file name joins BunifuTextbox4 and BunifuTextbox3, e.g.
    ''' "ali" and "123" give "ali123.txt". UploadString replaces kullanicibilgi.txt on each call
    ''' rather than adding to it. Any failure shows Label8 and skips Label7, and uploads that
    ''' already finished stay on the server.
    ''' </summary>
    Private Sub GunaGradientButton2_Click(sender As Object, e As EventArgs) Handles GunaGradientButton2.Click
        Timer1.Start()
        Try
            Dim webClient As New System.Net.WebClient()
            webClient.Credentials = New NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")
            webClient.UploadString("ftp://YOUR_FTP_USER@" + Sunucu + "/htdocs/chat/safelychat/guvenlichat/kullanici/" + BunifuTextbox4.text + BunifuTextbox3.text + ".txt", RichTextBox1.Text + BunifuTextbox4.text + BunifuTextbox3.text + vbCrLf)
            webClient.UploadString("ftp://YOUR_FTP_USER@" + Sunucu + "/htdocs/chat/safelychat/guvenlichat/kullanici/kullanicibilgi.txt", RichTextBox1.Text + BunifuTextbox4.text + BunifuTextbox3.text + vbCrLf)
            webClient.UploadString("ftp://YOUR_FTP_USER@" + Sunucu + "/htdocs/chat/safelychat/guvenlichat/kullanici/isim/" + BunifuTextbox4.text + ".txt", RichTextBox2.Text + BunifuTextbox4.text + vbCrLf)
            Label7.Visible = True
        Catch ex As Exception
            Label8.Visible = True
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        chat.Show()
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        admingiris.Show()
    End Sub

    Private Sub GunaControlBox3_Click(sender As Object, e As EventArgs) Handles GunaControlBox3.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Label5 and ayarlarmenu.Label11 take the entered name before the download, so they keep it
    ''' even when login fails. Login succeeds only if the file named BunifuTextbox1 plus
    ''' BunifuTextbox2 can be downloaded. Its contents are then put into RichTextBox1.
    ''' </summary>
    Private Sub GunaGradientButton1_Click(sender As Object, e As EventArgs) Handles GunaGradientButton1.Click
        Label5.Text = BunifuTextbox1.text
        ayarlarmenu.Label11.Text = Label5.Text
        Try
            Dim webClient As New System.Net.WebClient()
            webClient.Credentials = New NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")
            RichTextBox1.Text = (webClient.DownloadString("ftp://YOUR_FTP_USER@" + Sunucu + "/htdocs/chat/safelychat/guvenlichat/kullanici/" + BunifuTextbox1.text + BunifuTextbox2.text + ".txt"))
            chat.Show()
            Me.Hide()
        Catch ex As Exception
            Label9.Visible = True
        End Try
    End Sub

    ''' <summary>
    ''' AppendFile keeps earlier names in kaydolanlar.txt, adding each name between LF and CRLF.
    ''' Stopping the timer at the end makes this run once per registration click, whether or not the
    ''' append failed.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim kadi As String
        kadi = BunifuTextbox4.text
        Try

            Dim webClient As New System.Net.WebClient()
            webClient.Credentials = New NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")
            webClient.UploadString("ftp://YOUR_FTP_USER@" + Sunucu + "/htdocs/chat/safelychat/guvenlichat/kullanici/isim/kaydolanlar.txt", WebRequestMethods.Ftp.AppendFile, vbLf + kadi + vbCrLf)
        Catch ex As Exception
            Label8.Visible = True
        End Try
        Timer1.Stop()
    End Sub

    Private Sub Kuladisif_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
