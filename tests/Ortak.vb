Imports System.Diagnostics
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports KisCord_Chat_Application.My

''' <summary>
''' Starts the FTP server stand-in once, on a fresh folder, and points the program at it through
''' FTP_SUNUCU.
''' </summary>
<SetUpFixture>
Public Class FtpSunucusu
    Private Shared sunucu As Process
    Friend Shared Kok As String
    Friend Shared Adres As String

    <OneTimeSetUp>
    Public Sub Baslat()
        Kok = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim dinleyici As New TcpListener(IPAddress.Loopback, 0)
        dinleyici.Start()
        Dim port = CType(dinleyici.LocalEndpoint, IPEndPoint).Port
        dinleyici.Stop()
        Dim betik = Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "..", "..", "stubs", "ftpsunucu.py")
        sunucu = Process.Start(New ProcessStartInfo("/usr/bin/python3", $"""{betik}"" ""{Kok}"" {port}") With {.UseShellExecute = False, .RedirectStandardError = True})
        sunucu.BeginErrorReadLine()
        Adres = "127.0.0.1:" & port
        Environment.SetEnvironmentVariable("FTP_SUNUCU", Adres)
        Assert.That(Bekle(Function() Acik(port), 15), [Is].True, "the FTP stand-in did not start")
    End Sub

    <OneTimeTearDown>
    Public Sub Durdur()
        sunucu.Kill()
        Directory.Delete(Kok, True)
    End Sub

    Private Shared Function Acik(port As Integer) As Boolean
        Try
            Using baglanti As New TcpClient("127.0.0.1", port)
                Return True
            End Using
        Catch ex As SocketException
            Return False
        End Try
    End Function
End Class

''' <summary>What the tests do as a user would: click, wait, read the server's files.</summary>
Public Module Ortak
    Friend ReadOnly Property Formlar As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs the message loop until the condition holds or the seconds run out.</summary>
    Public Function Bekle(kosul As Func(Of Boolean), saniye As Double) As Boolean
        Dim bitis = DateTime.Now.AddSeconds(saniye)
        While Not kosul()
            If DateTime.Now > bitis Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return True
    End Function

    ''' <summary>Raises a control's event through its protected On... method, as a click or key would.</summary>
    Public Sub Tetikle(kontrol As Control, yontem As String, e As EventArgs)
        kontrol.GetType().GetMethod(yontem, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kontrol, {e})
    End Sub

    Public Sub Tikla(kontrol As Control)
        Tetikle(kontrol, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub BaglantiTikla(bag As LinkLabel)
        Tetikle(bag, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(bag.Links(0)))
    End Sub

    ''' <summary>A file of the chat's folder on the FTP stand-in; empty where there is none.</summary>
    Public Function SunucuDosyasi(ad As String) As String
        Dim yol = Path.Combine(FtpSunucusu.Kok, "htdocs/chat/safelychat/guvenlichat", ad)
        Return If(File.Exists(yol), File.ReadAllText(yol), "")
    End Function

    Public Sub SunucuDosyasiYaz(ad As String, metin As String)
        File.WriteAllText(Path.Combine(FtpSunucusu.Kok, "htdocs/chat/safelychat/guvenlichat", ad), metin)
    End Sub

    ''' <summary>Registers on the login window's register panel.</summary>
    Public Function Kaydol(ad As String, sifre As String) As kuladisif
        Dim giris = Formlar.kuladisif
        giris.Show()
        BaglantiTikla(giris.LinkLabel1)
        giris.BunifuTextbox4.Text = ad
        giris.BunifuTextbox3.Text = sifre
        Tikla(giris.GunaGradientButton2)
        Return giris
    End Function

    ''' <summary>Logs in on the login window's login panel.</summary>
    Public Sub GirisYap(ad As String, sifre As String)
        Dim giris = Formlar.kuladisif
        giris.Show()
        BaglantiTikla(giris.LinkLabel2)
        giris.BunifuTextbox1.Text = ad
        giris.BunifuTextbox2.Text = sifre
        Tikla(giris.GunaGradientButton1)
    End Sub

    ''' <summary>Gives the admin panel's console a command.</summary>
    Public Sub Konsol(komut As String)
        Dim panel = Formlar.Chatadmin
        panel.Show()
        panel.TextBox1.Text = komut
        Tikla(panel.BunifuFlatButton1)
    End Sub
End Module

''' <summary>Each test starts with no window open and the program pointed at the FTP stand-in.</summary>
Public MustInherit Class FormTesti
    <TearDown>
    Public Sub Kapat()
        For Each form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        Formlar.ayarlarmenu = Nothing
        Environment.SetEnvironmentVariable("FTP_SUNUCU", FtpSunucusu.Adres)
    End Sub
End Class
