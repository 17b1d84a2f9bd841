''' <summary>Registering and logging in against the FTP stand-in.</summary>
Public Class KayitGirisTestleri
    Inherits FormTesti

    <Test>
    Public Sub Kayit_KullaniciDosyalariniYazar()
        ' Label7 is the success label and Label8 the failure label.
        Dim giris = Kaydol("ayse", "gizli1")

        Assert.That(giris.Label7.Visible And Not giris.Label8.Visible, [Is].True)
        ' The user's file is named by the name and the password joined: "ayse" and "gizli1" give
        ' aysegizli1.txt, holding "aysegizli1".
        Assert.That(SunucuDosyasi("kullanici/aysegizli1.txt"), [Is].EqualTo("aysegizli1" & vbCrLf))
        Assert.That(SunucuDosyasi("kullanici/kullanicibilgi.txt"), [Is].EqualTo("aysegizli1" & vbCrLf))
        Assert.That(SunucuDosyasi("kullanici/isim/ayse.txt"), [Is].EqualTo("ayse" & vbCrLf))
        ' The name is appended on a new line of kaydolanlar.txt, and that write may come later, so
        ' the test polls for up to 10 s.
        Assert.That(Bekle(Function() SunucuDosyasi("kullanici/isim/kaydolanlar.txt").Contains(vbLf & "ayse" & vbCrLf), 10), [Is].True)
    End Sub

    <Test>
    Public Sub Kayit_SunucuYokkenBasarisizYazar()
        Environment.SetEnvironmentVariable("FTP_SUNUCU", "127.0.0.1:1")
        Dim giris = Kaydol("bora", "gizli2")

        Assert.That(giris.Label8.Visible And Not giris.Label7.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub Giris_AnaPencereyiAcarVeAdiBirakir()
        Kaydol("mehmet", "sifre3")
        GirisYap("mehmet", "sifre3")

        Assert.That(Formlar.chat.Visible, [Is].True)
        Assert.That(Formlar.kuladisif.Visible, [Is].False)
        ' Login leaves the user's name on the default instance of ayarlarmenu, which a settings
        ' page opened later copies on load.
        Assert.That(Formlar.ayarlarmenu.Label11.Text, [Is].EqualTo("mehmet"))
    End Sub

    <Test>
    Public Sub Ayarlar_GirenKullanicininAdiniGosterir()
        Kaydol("elif", "sifre5")
        GirisYap("elif", "sifre5")
        ' Clicking ıconPictureBox2 opens a new settings page inside Anamenuparca, and its Load
        ' reads the name from that default instance.
        Tikla(Formlar.chat.ıconPictureBox2)

        Dim ayarlar = Formlar.chat.Anamenuparca.Controls.OfType(Of ayarlarmenu).Single()
        Assert.That(ayarlar.Label11.Text, [Is].EqualTo("elif"))

        ' The ayarlar icon turns Gainsboro and the other two go back to the accent green.
        Dim anaPencere = Formlar.chat
        Tikla(anaPencere.ayarlar)
        ' The clicked icon turns Gainsboro and the other two go back to the accent green.
        Assert.That({anaPencere.market.IconColor, anaPencere.ayarlar.IconColor, anaPencere.sohbet.IconColor}, [Is].EqualTo({butonrenkleri.renk1, Color.Gainsboro, butonrenkleri.renk1}))
    End Sub

    <Test>
    Public Sub Giris_YanlisSifredeBasarisizYazar()
        Kaydol("zeynep", "sifre4")
        GirisYap("zeynep", "yanlis")

        ' A wrong password shows Label9, and the main window never opens.
        Assert.That(Formlar.kuladisif.Label9.Visible, [Is].True)
        Assert.That(Application.OpenForms.OfType(Of chat), [Is].Empty)
    End Sub
End Class
