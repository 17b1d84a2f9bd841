''' <summary>The admin key window and the admin panel.</summary>
Public Class AdminTestleri
    Inherits FormTesti

    ''' <summary>
    ''' The key the admin window should accept; the last key test also checks that the built program
    ''' does not carry it.
    ''' </summary>
    Private Const Anahtar = "145s78f1xg578UTKscv15gf5s4fv13dat7s5cvhgkrd8c87g1da"

    ''' <summary>
    ''' Opens the key window the way a user does, through Label6 on the login window, then types the
    ''' key and submits it. The window is returned so that a test can watch its TextBox1 messages
    ''' and timers.
    ''' </summary>
    Private Shared Function AnahtarPenceresi(anahtar As String) As admingiris
        Formlar.kuladisif.Show()
        Tikla(Formlar.kuladisif.Label6)
        Dim pencere = Formlar.admingiris
        pencere.GunaLineTextBox1.Text = anahtar
        Tikla(pencere.GunaGradientButton1)
        Return pencere
    End Function

    Private Shared Function AdminPaneli() As Chatadmin
        ' Seeds chat.txt before the panel is shown, so the panel has a known line to load when it
        ' opens.
        SunucuDosyasiYaz("chat.txt", "ali : merhaba" & vbCrLf)
        Dim panel = Formlar.Chatadmin
        panel.Show()
        Return panel
    End Function

    <Test>
    Public Sub GelistiriciBaglantisi_AnahtarPenceresiniAcar()
        Formlar.kuladisif.Show()
        Tikla(Formlar.kuladisif.Label6)

        Assert.That(Formlar.admingiris.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub Anahtar_YanlisAnahtarPaneliAcmaz()
        Dim pencere = AnahtarPenceresi("yanlis")
        ' TextBox1 is still empty straight after the click, so the answer comes later, from a
        ' timer.
        Assert.That(pencere.TextBox1.Text, [Is].Empty)

        Assert.That(Bekle(Function() pencere.TextBox1.Text.EndsWith("Incorrect Key"), 7), [Is].True)
        ' After the refusal, neither timer may still be running.
        Assert.That({pencere.Timer1, pencere.Timer2}.Any(Function(t) t.Enabled), [Is].False)
        Assert.That(Application.OpenForms.OfType(Of Chatadmin), [Is].Empty)
    End Sub

    <Test>
    Public Sub Anahtar_DogruAnahtarYirmiSaniyedePaneliAcar()
        Dim baslangic = DateTime.Now
        Dim pencere = AnahtarPenceresi(Anahtar)
        Dim mesajlar As New List(Of String)
        ' Records every change to TextBox1, so the test can count the login messages.
        AddHandler pencere.TextBox1.TextChanged, Sub() mesajlar.Add(pencere.TextBox1.Text)

        Assert.That(Bekle(Function() Formlar.Chatadmin.Visible, 25), [Is].True)
        ' The panel opens only after about 20 s: later than 19 s and within the 25 s that Bekle
        ' allows.
        Assert.That(DateTime.Now - baslangic, [Is].GreaterThan(TimeSpan.FromSeconds(19)))
        ' Four messages are expected, and the last one reports success.
        Assert.That(mesajlar.Count, [Is].EqualTo(4))
        Assert.That(mesajlar.Last(), Does.Contain("Succesfuly Login"))
        Assert.That(pencere.Visible Or Formlar.kuladisif.Visible, [Is].False)

        ' The built program must not hold the key, neither as a UTF-16 literal nor as plain bytes.
        Dim program = File.ReadAllText(GetType(admingiris).Assembly.Location, Text.Encoding.GetEncoding(28591))
        ' Reading the assembly as Latin-1 (code page 28591) turns each byte into one char. A
        ' UTF-16 literal of an ASCII key therefore appears with NULs between its letters: "ab" is
        ' stored as a, NUL, b, NUL, which contains "a" & vbNullChar & "b". Both forms must be
        ' absent.
        Assert.That(program.Contains(String.Join(vbNullChar, Anahtar.ToCharArray())) Or program.Contains(Anahtar), [Is].False)
    End Sub

    <Test>
    Public Sub Panel_SohbetiGosterirVeYeniler()
        Dim panel = AdminPaneli()
        Assert.That(panel.RichTextBox1.Text, Does.Contain("ali : merhaba"))

        ' Rewriting the file on the server must show up in the open panel within 7 s, without any
        ' click.
        SunucuDosyasiYaz("chat.txt", "ali : merhaba" & vbCrLf & "veli : selam" & vbCrLf)
        Assert.That(Bekle(Function() panel.RichTextBox1.Text.Contains("veli : selam"), 7), [Is].True)
    End Sub

    <Test>
    Public Sub YoneticiMesaji_SohbetinSonunaEklenir()
        Dim panel = AdminPaneli()
        panel.BunifuMaterialTextbox1.Text = "duyuru"
        Tikla(panel.BunifuFlatButton2)

        Dim sohbet = SunucuDosyasi("chat.txt")
        Assert.That(sohbet, Does.StartWith("ali : merhaba"))
        ' A panel message is appended after the existing chat with the "{[/GCHAT ADMIN]}Yonetici :
        ' " prefix.
        Assert.That(sohbet, Does.EndWith("{[/GCHAT ADMIN]}Yonetici : duyuru" & vbCrLf))
    End Sub

    <Test>
    Public Sub Konsol_KomutlariUygular()
        Dim panel = AdminPaneli()
        Konsol("merhaba")
        ' A line that is not a command must leave chat.txt as it was and sustur.txt holding 2.
        Assert.That(SunucuDosyasi("chat.txt"), [Is].EqualTo("ali : merhaba" & vbCrLf), "other text")
        Assert.That(SunucuDosyasi("sustur.txt"), [Is].EqualTo("2" & vbCrLf), "other text")
        Konsol("/clear")
        ' /clear leaves chat.txt as a single empty line, /sustur writes 1 to sustur.txt and
        ' /susturac writes 2.
        Assert.That(SunucuDosyasi("chat.txt"), [Is].EqualTo(vbCrLf), "/clear")
        Konsol("/sustur")
        Assert.That(SunucuDosyasi("sustur.txt"), [Is].EqualTo("1" & vbCrLf), "/sustur")
        Konsol("/susturac")
        Assert.That(SunucuDosyasi("sustur.txt"), [Is].EqualTo("2" & vbCrLf), "/susturac")
        Konsol("/adminkonus")
        ' /adminkonus is expected to clear the console box.
        Assert.That(panel.TextBox1.Text, [Is].Empty, "/adminkonus")
    End Sub
End Class
