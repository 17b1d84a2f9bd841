''' <summary>The chat page that the main window's sohbet icon opens after login.</summary>
Public Class SohbetTestleri
    Inherits FormTesti

    ''' <summary>Registers, logs in and opens the chat page as a user would.</summary>
    Private Shared Function SohbetSayfasi(ad As String) As sohbetmenu
        Kaydol(ad, "sifre")
        GirisYap(ad, "sifre")
        Tikla(Formlar.chat.sohbet)
        ' Exactly one chat page is expected in Anamenuparca after the sohbet icon is clicked.
        Return Formlar.chat.Anamenuparca.Controls.OfType(Of sohbetmenu).Single()
    End Function

    <Test>
    Public Sub Acilis_SohbetiGosterirVeYeniler()
        SunucuDosyasiYaz("chat.txt", "ali : merhaba" & vbCrLf)
        Dim sayfa = SohbetSayfasi("can")
        Assert.That(sayfa.chatbox.Text, Does.Contain("ali : merhaba"))

        SunucuDosyasiYaz("chat.txt", "ali : merhaba" & vbCrLf & "veli : selam" & vbCrLf)
        ' A message written on the server must reach the open chat page within 8 s, without a
        ' click.
        Assert.That(Bekle(Function() sayfa.chatbox.Text.Contains("veli : selam"), 8), [Is].True)
    End Sub

    <Test>
    Public Sub Gonder_MesajlarSirayaEklenirVeKorumaSayar()
        Dim sayfa = SohbetSayfasi("deniz")
        Dim sayac As New List(Of String), dugmeGizli = False
        ' Label4 counts down the wait after a send. Its first change is also the moment to check
        ' that the send button is hidden.
        AddHandler sayfa.Label4.TextChanged, Sub()
                                                 sayac.Add(sayfa.Label4.Text)
                                                 If sayac.Count = 1 Then dugmeGizli = Not sayfa.gonderbuton.Visible
                                             End Sub
        sayfa.BunifuMaterialTextbox1.Text = "birinci"
        Tikla(sayfa.gonderbuton)
        ' A user's line is appended as "(GChat Kullanıcı)" followed by the name, " : " and the
        ' text.
        Assert.That(SunucuDosyasi("chat.txt"), Does.EndWith("(GChat Kullanıcı)deniz : birinci" & vbCrLf))
        Assert.That(Bekle(Function() sayac.Count = 5, 8), [Is].True)
        ' The countdown runs through five texts, "Aktif 4" down to "Aktif", within 8 s. After it,
        ' the button is visible again and the text box is enabled.
        Assert.That(sayac, [Is].EqualTo({"Aktif 4", "Aktif 3", "Aktif 2", "Aktif 1", "Aktif"}))
        Assert.That(dugmeGizli, [Is].True)
        Assert.That(sayfa.gonderbuton.Visible And sayfa.BunifuMaterialTextbox1.Enabled, [Is].True)

        Assert.That(Bekle(Function() sayfa.chatbox.Text.Contains("deniz : birinci"), 8), [Is].True)
        sayfa.BunifuMaterialTextbox1.Text = "ikinci"
        ' Enter pressed on the send button sends as well, and the new line is appended after the
        ' first.
        Tetikle(sayfa.gonderbuton, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Dim sohbet = SunucuDosyasi("chat.txt")
        Assert.That(sohbet, Does.EndWith("(GChat Kullanıcı)deniz : ikinci" & vbCrLf))
        Assert.That(sohbet, Does.Contain("(GChat Kullanıcı)deniz : birinci"))
    End Sub

    <Test>
    Public Sub Gonder_BosMesajGonderilmez()
        Dim sayfa = SohbetSayfasi("emre")
        Dim onceki = SunucuDosyasi("chat.txt")
        sayfa.BunifuMaterialTextbox1.Text = ""
        Tikla(sayfa.gonderbuton)

        ' An empty message shows Label9 and leaves chat.txt unchanged.
        Assert.That(sayfa.Label9.Visible, [Is].True)
        Assert.That(SunucuDosyasi("chat.txt"), [Is].EqualTo(onceki))
    End Sub

    <Test>
    Public Sub Gonder_SunucuYokkenHataGosterir()
        SunucuDosyasiYaz("chat.txt", "")
        Dim sayfa = SohbetSayfasi("filiz")
        ' Label8, the send-failure label, is hidden while the server is reachable.
        Assert.That(sayfa.Label8.Visible, [Is].False)
        Environment.SetEnvironmentVariable("FTP_SUNUCU", "127.0.0.1:1")
        sayfa.BunifuMaterialTextbox1.Text = "ulasmaz"
        ' The server is now pointed at loopback port 1, where nothing listens, so this send fails.
        Tikla(sayfa.gonderbuton)

        Assert.That(sayfa.Label8.Visible, [Is].True)
        ' Timer9 reads sustur.txt every 6 s; its next tick must not end the program.
        Bekle(Function() False, 7)
        Assert.That(sayfa.Label8.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub Kullanicilar_KaydolanlarinHepsiListelenir()
        Dim sayfa = SohbetSayfasi("gul")
        ' The user list refreshes by itself; the user who just registered should appear within 7
        ' s.
        Assert.That(Bekle(Function() sayfa.kullanicibox.Text.Contains("gul"), 7), [Is].True)

        Kaydol("hakan", "sifre")
        ' Someone who registers later is added to the list, and the earlier names stay.
        Assert.That(Bekle(Function() sayfa.kullanicibox.Text.Contains("hakan"), 7), [Is].True)
        Assert.That(sayfa.kullanicibox.Text, Does.Contain("gul"))
    End Sub

    <Test>
    Public Sub Susturma_GonderDugmesiniGizlerVeGeriGetirir()
        Dim sayfa = SohbetSayfasi("irem")
        ' /sustur, given on the admin console, must reach the open chat page within 15 s: the text
        ' box reads "Chat Susturuldu" and the send button is hidden.
        Konsol("/sustur")
        Assert.That(Bekle(Function() sayfa.BunifuMaterialTextbox1.Text = "Chat Susturuldu" And Not sayfa.gonderbuton.Visible, 15), [Is].True)

        Konsol("/susturac")
        ' /susturac must bring the send button back within 15 s.
        Assert.That(Bekle(Function() sayfa.gonderbuton.Visible, 15), [Is].True)
    End Sub
End Class
