Imports System.Net

Public Class Chatadmin
    ''' <summary>
    ''' Loads the chat file from the FTP server into RichTextBox1 once. A failed download is
    ''' ignored, and Timer1 still starts, so later ticks can fill the box.
    ''' </summary>
    Private Sub Chatadmin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            Dim request As New WebClient
            request.Credentials = New NetworkCredential("FTP_USER_PLACEHOLDER", "FTP_PASSWORD_PLACEHOLDER")
            RichTextBox1.Text = request.DownloadString("ftp://FTP_USER_PLACEHOLDER@" & Sunucu & "/htdocs/chat/safelychat/guvenlichat/chat.txt")
        Catch ex As Exception
        End Try
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Each check compares the whole text of TextBox1 with a command, so extra spaces or any other
    ''' text match nothing and send nothing.
    ''' </summary>
    Private Sub BunifuFlatButton1_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton1.Click
        If TextBox1.Text = "/clear" Then
            Try
                Dim request As New WebClient
                request.Credentials = New NetworkCredential("FTP_USER_PLACEHOLDER", "FTP_PASSWORD_PLACEHOLDER")
                ' Overwrites the whole chat file with a single line break, so the next tick shows
                ' an almost empty log.
                request.UploadString("ftp://FTP_USER_PLACEHOLDER@" & Sunucu & "/htdocs/chat/safelychat/guvenlichat/chat.txt", vbNewLine)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        If TextBox1.Text = "/adminkonus" Then
            ' Only clears the input box; nothing is sent to the server.
            TextBox1.Text = ""
        End If
        If TextBox1.Text = "/sustur" Then
            Try
                Dim request As New WebClient
                request.Credentials = New NetworkCredential("FTP_USER_PLACEHOLDER", "FTP_PASSWORD_PLACEHOLDER")
                ' Writes "1" to sustur.txt, while "/susturac" writes "2" to the same file, so the
                ' last of these commands sent is what the file holds.
                request.UploadString("ftp://FTP_USER_PLACEHOLDER@" & Sunucu & "/htdocs/chat/safelychat/guvenlichat/sustur.txt", "1" & vbNewLine)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        If TextBox1.Text = "/susturac" Then
            Try
                Dim request As New WebClient
                request.Credentials = New NetworkCredential("FTP_USER_PLACEHOLDER", "FTP_PASSWORD_PLACEHOLDER")
                request.UploadString("ftp://FTP_USER_PLACEHOLDER@" & Sunucu & "/htdocs/chat/safelychat/guvenlichat/sustur.txt", "2" & vbNewLine)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub BunifuFlatButton2_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton2.Click
        Dim username = "Yonetici"
        Try
            Dim request As New WebClient
            request.Credentials = New NetworkCredential("FTP_USER_PLACEHOLDER", "FTP_PASSWORD_PLACEHOLDER")
            ' Rewrites chat.txt as the text currently shown plus one new line. For example, if the
            ' box holds "a" and a line break and the message is "hi", the file becomes that text
            ' followed by "{[/GCHAT ADMIN]}Yonetici : hi" and a line break.
            request.UploadString("ftp://FTP_USER_PLACEHOLDER@" & Sunucu & "/htdocs/chat/safelychat/guvenlichat/chat.txt", RichTextBox1.Text & "{[/GCHAT ADMIN]}" & username & " : " & BunifuMaterialTextbox1.Text & vbNewLine)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            Dim request As New WebClient
            request.Credentials = New NetworkCredential("FTP_USER_PLACEHOLDER", "FTP_PASSWORD_PLACEHOLDER")
            ' Replaces the box with the server copy on every tick, so the admin's later uploads
            ' build on the latest download.
            RichTextBox1.Text = request.DownloadString("ftp://FTP_USER_PLACEHOLDER@" & Sunucu & "/htdocs/chat/safelychat/guvenlichat/chat.txt")
        Catch ex As Exception
        End Try
    End Sub
End Class
