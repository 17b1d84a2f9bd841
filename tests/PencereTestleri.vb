Imports KisCord_Chat_Application.My

''' <summary>The start, the login window's panels, the main window's pages and the close boxes.</summary>
Public Class PencereTestleri
    Inherits FormTesti

    ''' <summary>
    ''' The idle colour of the main window's page icons.
    ''' </summary>
    Private Shared ReadOnly Yesil As Color = butonrenkleri.renk1

    ''' <summary>
    ''' Runs the program's own entry point and the action once its window is up. False where the
    ''' program had not ended 10 s later and had to be ended from outside.
    ''' </summary>
    Private Shared Function Calistir(acikken As Action) As Boolean
        ' Runs the real entry point on this thread. The WinForms timer ticks on that message loop:
        ' its first tick at 0.5 s sets the interval to 10 s and then runs the action. A second
        ' tick means Main is still running, so the test marks a forced end and calls
        ' Application.Exit.
        Dim zorla = False
        Using zamanlayici As New Timer With {.Interval = 500}
            AddHandler zamanlayici.Tick, Sub()
                                             If zamanlayici.Interval = 500 Then
                                                 zamanlayici.Interval = 10000
                                                 acikken()
                                             Else
                                                 zorla = True
                                                 System.Windows.Forms.Application.Exit()
                                             End If
                                         End Sub
            zamanlayici.Start()
            ' Main blocks until the program's message loop ends; the Using then disposes the
            ' timer, so the 10 s tick cannot fire afterwards.
            MyApplication.Main(New String() {})
        End Using
        Return Not zorla
    End Function

    <Test>
    Public Sub Baslangic_GirisPenceresiniKayitPanelindeAcar()
        Dim acik As New List(Of Form), giris As kuladisif = Nothing, kayitPaneli = False
        Assert.That(Calistir(Sub()
                     ' Collects the windows visible at start; the only one expected is the login
                     ' window.
                     acik.AddRange(Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible))
                     giris = Formlar.kuladisif
                     kayitPaneli = giris.Panel2.Visible
                     ' Closing the login window should let Main return well before the 10 s
                     ' fallback tick.
                     giris.Close()
                 End Sub), [Is].True)
        Assert.That(acik, [Is].EqualTo({giris}))
        Assert.That(kayitPaneli, [Is].True)
    End Sub

    <Test>
    Public Sub Baglantilar_GirisVeKayitPanelleriArasindaGecer()
        Dim giris = Formlar.kuladisif
        giris.Show()
        BaglantiTikla(giris.LinkLabel2)
        Assert.That(giris.Panel1.Visible And Not giris.Panel2.Visible, [Is].True, "login panel")
        ' The register link shows Panel2 again while Panel1 stays visible.
        BaglantiTikla(giris.LinkLabel1)
        Assert.That(giris.Panel1.Visible And giris.Panel2.Visible, [Is].True, "register panel")
    End Sub

    <Test>
    Public Sub AnaPencere_SimgelerSayfalariTekTekAcar()
        Dim ana = Formlar.chat
        ana.Show()
        ' The main window starts with no page hosted and Label1 showing.
        Assert.That(ana.Anamenuparca.Controls.OfType(Of Form), [Is].Empty)
        Assert.That(ana.Label1.Visible, [Is].True)

        Tikla(ana.sohbet)
        Dim sohbet = ana.Anamenuparca.Controls.OfType(Of sohbetmenu).Single()
        Assert.That({ana.sohbet.IconColor, ana.ıconPictureBox1.IconColor, ana.ıconPictureBox2.IconColor}, [Is].EqualTo({Color.Gainsboro, Yesil, Yesil}))

        Tikla(ana.ıconPictureBox1)
        ' Each icon hosts exactly one page and disposes the page it replaces.
        Assert.That(ana.Anamenuparca.Controls.OfType(Of Form).Single(), [Is].InstanceOf(Of marketmenu))
        Assert.That(sohbet.IsDisposed, [Is].True)
        ' The active icon is Gainsboro and the other two are green.
        Assert.That({ana.sohbet.IconColor, ana.ıconPictureBox1.IconColor, ana.ıconPictureBox2.IconColor}, [Is].EqualTo({Yesil, Color.Gainsboro, Yesil}))

        Tikla(ana.ıconPictureBox2)
        Assert.That(ana.Anamenuparca.Controls.OfType(Of Form).Single(), [Is].InstanceOf(Of ayarlarmenu))
        Assert.That({ana.sohbet.IconColor, ana.ıconPictureBox1.IconColor, ana.ıconPictureBox2.IconColor}, [Is].EqualTo({Yesil, Yesil, Color.Gainsboro}))
    End Sub

    <Test>
    Public Sub KapatmaKutulari_ProgramiBitirir()
        ' The login window's close box must end the whole program, not just hide the window.
        Assert.That(Calistir(Sub() Tikla(Formlar.kuladisif.GunaControlBox3)), [Is].True, "login window")

        Assert.That(Calistir(Sub()
                                 ' The login window is only hidden and the main window is shown
                                 ' over it. Closing the main window must still end the program
                                 ' within the 10 s.
                                 Formlar.kuladisif.Hide()
                                 Formlar.chat.Show()
                                 Tikla(Formlar.chat.GunaControlBox6)
                             End Sub), [Is].True, "main window")
    End Sub
End Class
