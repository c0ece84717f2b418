Imports System.IO
Imports JalreRix

''' <summary>One short test for each of the program's jobs, run from the program's start.</summary>
Public Class IsTestleri
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit builds a new instance for each test and disposes it afterwards, so Temizle runs
        ' after every test as well as at the start of the first one.
        Temizle()
    End Sub

    <Fact>
    Public Sub Baslangic_AnaEkraniKlasorleriVeIniDosyasiniKurar()
        Temizle()
        Yukle()
        ' Controls(0) is the screen hosted in the content panel, and after start-up it must be
        ' FrmAktifListe.
        Assert.IsType(Of FrmAktifListe)(Ana.PnlIcerik.Controls(0))
        Assert.True(Directory.Exists(Path.Combine(Klasor, "Müzikler", "Anonslar")))
        Assert.Contains("Son_Liste", File.ReadAllText(MuzikIni))
    End Sub

    <Fact>
    Public Sub ManuelZil_ProgramYokkenUyarir()
        Baslat("[Genel_Ayarlar]" & vbLf & "Son_Liste=0" & vbLf)
        ' With Son_Liste=0 the title must report that no program is active.
        Assert.Equal("Uzman Zil - Aktif Program Yok", Ana.Text)
        Dim mesaj = Diyalog(Sub() Ana.BtnManuelZilCal.PerformClick())
        Assert.Contains("Bugün Aktif Program Yok", mesaj)
    End Sub

    <Fact>
    Public Sub BugununProgrami_BaslikVeAnaEkrandaGorunur()
        Baslat(BugunkuProgram("Sabahci_Ders_1_Ogrenci_Zili_Giris_Saat=08:30"))
        Assert.Equal("Uzman Zil - Aktif Program: Sabah", Ana.Text)
        Dim ekran = DirectCast(Ana.PnlIcerik.Controls(0), FrmAktifListe)
        Assert.Equal("Sabah", Ana.TxtGlobalEtiket.Text)
        ' The key Sabahci_Ders_1_Ogrenci_Zili_Giris_Saat must appear as the row label Sabahçı
        ' Ders1 Giriş, with its time in the second column.
        Assert.Equal("Sabahçı Ders1 Giriş", ekran.LvwCalmaPlani.Items(0).Text)
        Assert.Equal("08:30", ekran.LvwCalmaPlani.Items(0).SubItems(1).Text)
    End Sub

    <Fact>
    Public Sub ZamanlanmisZil_ZilAnonsVeMuzikSirayla()
        ' The bell time is set to the current minute, so the bell is already due when the program
        ' starts.
        Dim simdi = Date.Now.ToString("HH:mm")
        Dim muzik = Path.Combine(Klasor, "Müzikler", "Parca.wav")
        Baslat(BugunkuProgram("Sabahci_Ders_1_Ogrenci_Zili_Giris_Saat=" & simdi, "Sabahci_Ders_1_Ogrenci_Zili_Giris=zil.wav",
                              "Sabahci_Ders_1_Ogrenci_Zili_Giris_Anons=anons.wav", "Sabahci_Ders_1_Ogrenci_Zili_Giris_Muzik=ParcaListesi1",
                              "TenefusSesSeviyesi=50", "[ParcaListesi1]", "ParcaSayisi=1", "Muzik0=" & muzik))
        Wav(Path.Combine(Klasor, "Müzikler", "Müzikler", "zil.wav"), 0.2)
        Wav(Path.Combine(Klasor, "Müzikler", "Anonslar", "anons.wav"), 0.4)
        Wav(muzik, 3)
        Pompala(1100)
        ' A bell that is due must enable TmrTenSecondSleep; the test then calls TenSecondSleep
        ' itself instead of waiting for that timer.
        Assert.True(Ana.TmrTenSecondSleep.Enabled)
        MdlAutoPlayList_.TenSecondSleep()
        ' Each MuzikCal disposes the old Ses and opens a new Audio. The durations tell the three
        ' files apart: 0.2 s for the bell, 0.4 s for the announcement and 3 s for the music.
        Assert.Equal(0.2, mdlGlobal.Muzik.Ses.Duration, 2)
        Pompala(400)
        Assert.Equal(0.4, mdlGlobal.Muzik.Ses.Duration, 2)
        Pompala(600)
        Assert.Equal(3.0, mdlGlobal.Muzik.Ses.Duration, 2)
        ' SesAyarla gives -3750 for Duzey 25: (5000 - 25 * 50) * -1.
        Assert.Equal(-3750, mdlGlobal.Muzik.Ses.Volume)
        Assert.Null(Hata)
    End Sub

    <Fact>
    Public Sub IstiklalMarsi_CalarKalanZamaniSayarVeBitince()
        Baslat("[Genel_Ayarlar]" & vbLf)
        Wav(Path.Combine(Klasor, "Müzikler", "Marşlar", "İstiklal Marşı.mp3"), 2.5)
        Ana.BtnIstiklalMarsi.PerformClick()
        Assert.True(mdlGlobal.MuzikCaliyorMu)
        Pompala(300)
        Assert.Equal("00:00:02", mdlGlobal.KalanZaman.Text)
        Assert.Equal(3, mdlGlobal.AnaTrackBar.Maximum)
        ' After 2.5 s the track has reached its end. MuzikBitti, reached through the Ending event,
        ' clears MuzikCaliyorMu and KalanZaman.
        Pompala(2500)
        Assert.False(mdlGlobal.MuzikCaliyorMu)
        Assert.Equal("", mdlGlobal.KalanZaman.Text)
        Assert.Null(Hata)
    End Sub

    <Fact>
    Public Sub SaygiDurusu_IkinciTiklamaDurdurur()
        Baslat("[Genel_Ayarlar]" & vbLf)
        Wav(Path.Combine(Klasor, "Müzikler", "Saygı Duruşu", "Saygı Duruşu.mp3"), 5)
        Ana.BtnSaygiDurusu.PerformClick()
        Assert.True(mdlGlobal.Muzik.Ses.Playing)
        Ana.BtnSaygiDurusu.PerformClick()
        ' The stub's Stop resets its stopwatch, so Playing is false once the track is stopped.
        Assert.False(mdlGlobal.Muzik.Ses.Playing)
        Assert.False(mdlGlobal.MuzikCaliyorMu)
    End Sub

    <Fact>
    Public Sub ManuelZil_BirinciDersCikisZiliniCalarVeDurdurur()
        Baslat(BugunkuProgram("Sabahci_Ders_1_Ogrenci_Zili_Cikis=cikis.wav"))
        Wav(Path.Combine(Klasor, "Müzikler", "Müzikler", "cikis.wav"), 5)
        Ana.BtnManuelZilCal.PerformClick()
        Assert.True(mdlGlobal.MuzikCaliyorMu)
        ' The second click on the same button must stop the exit bell the first click started.
        Ana.BtnManuelZilCal.PerformClick()
        Assert.False(mdlGlobal.Muzik.Ses.Playing)
    End Sub

    <Fact>
    Public Sub Gezinme_AyarlarVeHakkinda()
        Baslat("[Genel_Ayarlar]" & vbLf)
        Ana.BtnAyarlar.PerformClick()
        Assert.IsType(Of FrmCalmaListesi)(Ana.PnlIcerik.Controls(0))
        ' Each navigation button toggles: a second click brings back FrmAktifListe.
        Ana.BtnAyarlar.PerformClick()
        Assert.IsType(Of FrmAktifListe)(Ana.PnlIcerik.Controls(0))
        Ana.BtnHakkinda.PerformClick()
        Assert.IsType(Of frmHakkinda)(Ana.PnlIcerik.Controls(0))
        Ana.BtnHakkinda.PerformClick()
        Assert.IsType(Of FrmAktifListe)(Ana.PnlIcerik.Controls(0))
    End Sub

    <Fact>
    Public Sub Tepsi_KapatGizlerGosterGetirirCikisSorar()
        Baslat("[Genel_Ayarlar]" & vbLf)
        Ana.Close()
        ' Closing the main form must only hide it; Ekranda reads the window's mapped state instead
        ' of Visible.
        Assert.False(Ekranda(Ana))
        Ana.GösterToolStripMenuItem.PerformClick()
        Assert.True(Ekranda(Ana))
        Ana.GizleToolStripMenuItem.PerformClick()
        Assert.False(Ekranda(Ana))
        Dim soru = Diyalog(Sub() Ana.ÇıkışToolStripMenuItem.PerformClick(), "No")
        Assert.Contains("Programı Sonlandırmak İstiyormusunuz ?", soru)
        ' Answering No to the exit question must leave the form alive.
        Assert.False(Ana.IsDisposed)
    End Sub

    ''' <summary>Whether the window is mapped on the display, as Mono's window layer records it.</summary>
    Private Function Ekranda(ByVal f As Form) As Boolean
        ' XplatUI is Mono's internal window layer, reached by reflection. Reading f.Handle creates
        ' the window handle if it does not exist yet.
        Dim katman = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI")
        Return CBool(katman.GetMethod("IsVisible", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, {f.Handle}))
    End Function

    <Fact>
    Public Sub OynaticiKontrolleri_SesVeKonum()
        Baslat("[Genel_Ayarlar]" & vbLf)
        Wav(Path.Combine(Klasor, "Müzikler", "Marşlar", "İstiklal Marşı.mp3"), 5)
        Ana.BtnIstiklalMarsi.PerformClick()
        mdlGlobal.AnaSesTrackBar.Value = 60
        ' SesAyarla gives -2000 for Duzey 60: (5000 - 60 * 50) * -1.
        Assert.Equal(-2000, mdlGlobal.Muzik.Ses.Volume)
        mdlGlobal.AnaTrackBar.Maximum = 6
        Dim basili = GetType(TrackBar).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' OnMouseDown is protected, so it is invoked through reflection to press the trackbar
        ' before its Value changes.
        basili.Invoke(mdlGlobal.AnaTrackBar, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        mdlGlobal.AnaTrackBar.Value = 3
        ' Seeking to 3 s sets the stub's start to 3 and restarts its stopwatch, so the position is
        ' 3 plus the few milliseconds that have passed.
        Assert.InRange(mdlGlobal.Muzik.Ses.CurrentPosition, 3.0, 3.5)
        Pompala(300)
        ' A position of about 3.3 s formats as 00:00:03 through DoubleToTimeString, because
        ' Convert.ToInt32 rounds to the nearest second.
        Assert.StartsWith("00:00:03", mdlGlobal.AnaLabel.Text)
        Assert.Equal("00:00:02", mdlGlobal.KalanZaman.Text)
    End Sub

    <Fact>
    Public Sub Guncelleme_SunucudakiYeniVersiyonuBulur()
        Baslat("[Genel_Ayarlar]" & vbLf)
        Using sunucu As New Net.HttpListener
            ' The listener on a fixed local port serves one request only, because BeginGetContext
            ' is called once, and answers it with the version text 9.9.9.
            sunucu.Prefixes.Add("http://127.0.0.1:18731/")
            sunucu.Start()
            sunucu.BeginGetContext(Sub(ar)
                                       Dim c = sunucu.EndGetContext(ar)
                                       Dim b = Text.Encoding.ASCII.GetBytes("9.9.9")
                                       c.Response.OutputStream.Write(b, 0, b.Length)
                                       c.Response.Close()
                                   End Sub, Nothing)
            mdlGlobal.GuncellemeSunucusu = "http://127.0.0.1:18731"
            Dim g As String = "", y As String = ""
            ' VersiyonKontrol must return True and hand back the server's version through its
            ' ByRef argument.
            Assert.True(mdlGlobal.clsAraclar.VersiyonKontrol(g, y))
            Assert.Equal("9.9.9", y)
        End Using
        mdlGlobal.HataKayit(New Exception("sunucu yok"), "Guncelleme", False)
        ' The expected text follows LogYaz's layout: a timestamp, then the place in brackets, then
        ' the message.
        Assert.Contains("[Guncelleme] sunucu yok", File.ReadAllText(Path.Combine(Klasor, "LogDosyası.txt")))
    End Sub

    <Fact>
    Public Sub BaslangicAyarlari_KayitDefterindeSaklanir()
        mdlBaslangisAyarlari.AcilistaDuyuruEkraniGoster = False
        Assert.True(mdlBaslangisAyarlari.TumAyarlariKaydet())
        ' The flag is set back to True before it is read, so the False that TumAyarlariOku must
        ' return can only come from the saved settings.
        mdlBaslangisAyarlari.AcilistaDuyuruEkraniGoster = True
        Assert.True(mdlBaslangisAyarlari.TumAyarlariOku())
        Assert.False(mdlBaslangisAyarlari.AcilistaDuyuruEkraniGoster)
    End Sub
End Class
