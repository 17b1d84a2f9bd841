Imports System.Net
Public Class sohbetmenu
    ''' <summary>
    ''' On load, fills the user list and the chat from text files on the FTP host named by Sunucu,
    ''' then starts the polling timers. A failed download only changes a label, so the form still
    ''' opens.
    ''' </summary>
    Private Sub Sohbetmenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            Dim reader1 As New System.Net.WebClient()
            reader1.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            ' Downloads the registered-user file and replaces the whole text of the user box with
            ' it.
            Me.kullanicibox.Text = reader1.DownloadString("ftp://FTP_USERNAME@" + Sunucu + "/htdocs/chat/safelychat/guvenlichat/kullanici/isim/kaydolanlar.txt")
        Catch ex As Exception
            Label7.Text = "kullanıcı yok"
        End Try

        Try
            Dim reader As New System.Net.WebClient()
            reader.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            Me.chatbox.Text = reader.DownloadString("ftp://FTP_USERNAME@" + Sunucu + "/htdocs/chat/safelychat/guvenlichat/chat.txt")
        Catch ex As Exception
            Label8.Visible = True
        End Try
        ' Timer1 refreshes the users, Timer7 the chat and Timer9 the mute flag. Timer8 applies
        ' that flag to the send button.
        Timer1.Start()
        Timer7.Start()
        Timer8.Start()
        Timer9.Start()
    End Sub

    ''' <summary>
    ''' Repeats the load-time user download. On failure the user box keeps its last text.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Try
            Dim reader1 As New System.Net.WebClient()
            reader1.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            Me.kullanicibox.Text = reader1.DownloadString("ftp://FTP_USERNAME@" + Sunucu + "/htdocs/chat/safelychat/guvenlichat/kullanici/isim/kaydolanlar.txt")
        Catch ex As Exception
            Label7.Text = "kullanıcı yok"
        End Try

    End Sub

    ''' <summary>
    ''' Sends by uploading the whole current chat box plus one new line. The server file therefore
    ''' becomes exactly what this client last downloaded, with the new message added.
    ''' </summary>
    Private Sub Gonderbuton_Click(sender As Object, e As EventArgs) Handles gonderbuton.Click

        If BunifuMaterialTextbox1.Text = "" Then
            Label9.Visible = True
        Else
            ' Disabling the input and starting Timer2 begins a cooldown chain that only Timer6
            ' ends by re-enabling it.
            BunifuMaterialTextbox1.Enabled = False
            Label9.Visible = False
            Timer2.Start()
            ' The sender's name comes from a label on the settings form's default instance.
            Dim kullanici As String = My.Forms.ayarlarmenu.Label11.Text
            Try
                Dim sendtext As New System.Net.WebClient()
                sendtext.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
                ' For example, if the chat box holds "A : hi" plus a newline, the name is "Ali"
                ' and the text is "yo", the upload is "A : hi", newline, "(GChat Kullanıcı)Ali :
                ' yo", newline.
                sendtext.UploadString("ftp://FTP_USERNAME@" + Sunucu + "/htdocs/chat/safelychat/guvenlichat/chat.txt", chatbox.Text + "(GChat Kullanıcı)" + kullanici + " : " + BunifuMaterialTextbox1.Text + vbNewLine)
            Catch ex As Exception
                Label8.Visible = True
            End Try
        End If
    End Sub

    ''' <summary>
    ''' First cooldown step. If the text box is empty by now, the chain stops here and the button is
    ''' left as it was.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

        If BunifuMaterialTextbox1.Text = "" Then
            Label9.Visible = True
            Timer2.Stop()
        Else
            gonderbuton.Visible = False
            ' The label counts down Aktif 4, 3, 2, 1, then Aktif. Each timer handles one step,
            ' stops itself and starts the next.
            Label4.Text = "Aktif 4"
            Timer2.Stop()
            Timer3.Start()
        End If


    End Sub
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick

        Label4.Text = "Aktif 3"
        Timer3.Stop()
        Timer4.Start()

    End Sub
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick

        Label4.Text = "Aktif 2"
        Timer4.Stop()
        Timer5.Start()

    End Sub
    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick

        Label4.Text = "Aktif 1"

        Timer5.Stop()
        Timer6.Start()

    End Sub
    ''' <summary>
    ''' Last cooldown step, which restores the send button and the input box.
    ''' </summary>
    Private Sub Timer6_Tick(sender As Object, e As EventArgs) Handles Timer6.Tick

        Label4.Text = "Aktif"
        Timer5.Stop()
        Timer6.Stop()
        gonderbuton.Visible = True
        BunifuMaterialTextbox1.Enabled = True

    End Sub

    ''' <summary>
    ''' Polls the chat file and overwrites the chat box. On failure the box keeps its previous text.
    ''' </summary>
    Private Sub Timer7_Tick(sender As Object, e As EventArgs) Handles Timer7.Tick

        Try
            Dim reader As New System.Net.WebClient()
            reader.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            Me.chatbox.Text = reader.DownloadString("ftp://FTP_USERNAME@" + Sunucu + "/htdocs/chat/safelychat/guvenlichat/chat.txt")
        Catch ex As Exception
            Label8.Visible = True
        End Try

    End Sub

    Private Sub RichTextBox3_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox3.TextChanged

    End Sub

    ''' <summary>
    ''' When the mute file's trimmed text is "1", this replaces the input text and hides the button.
    ''' Otherwise it shows the button only when no cooldown has disabled the input.
    ''' </summary>
    Private Sub Timer8_Tick(sender As Object, e As EventArgs) Handles Timer8.Tick
        If RichTextBox3.Text.Trim() = "1" Then
            BunifuMaterialTextbox1.Text = "Chat Susturuldu"
            gonderbuton.Visible = False
        ElseIf BunifuMaterialTextbox1.Enabled Then
            gonderbuton.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Fetches the mute flag into RichTextBox3, where Timer8 reads it on its next tick.
    ''' </summary>
    Private Sub Timer9_Tick(sender As Object, e As EventArgs) Handles Timer9.Tick
        Try
            Dim reader1 As New System.Net.WebClient()
            reader1.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            Me.RichTextBox3.Text = reader1.DownloadString("ftp://FTP_USERNAME@" + Sunucu + "/htdocs/chat/safelychat/guvenlichat/sustur.txt")
        Catch ex As Exception
            Label8.Visible = True
        End Try

    End Sub

    ''' <summary>
    ''' Pressing Enter on the send button runs the same checks, cooldown and upload as the Click
    ''' handler.
    ''' </summary>
    Private Sub gonderbuton_KeyDown(sender As Object, e As KeyEventArgs) Handles gonderbuton.KeyDown

        If e.KeyCode = Keys.Enter AndAlso BunifuMaterialTextbox1.Text = "" Then
            Label9.Visible = True
        ElseIf e.KeyCode = Keys.Enter Then
            BunifuMaterialTextbox1.Enabled = False
            Label9.Visible = False
            Timer2.Start()
            Dim kullanici As String = My.Forms.ayarlarmenu.Label11.Text
            Try
                Dim sendtext As New System.Net.WebClient()
                sendtext.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
                sendtext.UploadString("ftp://FTP_USERNAME@" + Sunucu + "/htdocs/chat/safelychat/guvenlichat/chat.txt", chatbox.Text + "(GChat Kullanıcı)" + kullanici + " : " + BunifuMaterialTextbox1.Text + vbNewLine)
            Catch ex As Exception
                Label8.Visible = True
            End Try
        End If

    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs)

    End Sub
End Class
