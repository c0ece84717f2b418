Imports System.IO
Imports JalreRix

''' <summary>The rules the scheduler rests on: which program is today's, when a slot fires, the chain after the bell, and where settings are kept.</summary>
Public Class KuralTestleri
    Implements IDisposable

    ''' <summary>
    ''' Dispose runs after every test in this class; with the timer stopped, Temizle then stops the
    ''' music, turns the three sound toggles off and deletes the written files and the Müzikler
    ''' folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' A pending delayed bell would open a message box in a later test.
        Ana.TmrTenSecondSleep.Stop()
        Temizle()
    End Sub

    ''' <summary>One program section of Muzik.ini.</summary>
    Private Shared Function Program(ByVal no As Integer, ByVal tipi As String, ByVal zaman As String, Optional ByVal sil As String = "0") As String
        ' Each key ends with vbLf, Sil defaults to "0" and the label is "E" plus the number, so
        ' Program(2, "Gün", d) gives Etiket=E2, the label the window title shows.
        Return "[Program_" & no & "]" & vbLf & "Sil=" & sil & vbLf & "Etiket=E" & no & vbLf & "CalmaTipi=" & tipi & vbLf & "CalmaZamani=" & zaman & vbLf
    End Function

    Private Shared Sub Programlarla(ByVal ParamArray programlar As String())
        ' The sections are joined with no separator, which works because every Program string
        ' already ends in vbLf.
        Baslat("[Genel_Ayarlar]" & vbLf & "Son_Liste=0" & vbLf & String.Join("", programlar))
    End Sub

    Private Shared Function GunAdi(ByVal gun As Date) As String
        ' Day names always come from tr-TR, whatever the test machine's culture is.
        Return New Globalization.CultureInfo("tr-TR").DateTimeFormat.GetDayName(gun.DayOfWeek)
    End Function

    Private Shared Function Tarih(ByVal gun As Integer) As String
        ' The date is written in the current culture's short form; Tarih(-1) & "-" & Tarih(1)
        ' makes a range from yesterday to tomorrow.
        Return Date.Today.AddDays(gun).ToShortDateString
    End Function

    ''' <summary>The current "HH:mm", taken far enough from the end of the minute for a test to finish within it.</summary>
    Private Shared Function Simdi() As String
        ' At second 57 it sleeps (61 - 57) = 4 seconds and wakes in the next minute, so the minute
        ' returned stays current while the test runs.
        If Date.Now.Second >= 55 Then Threading.Thread.Sleep((61 - Date.Now.Second) * 1000)
        Return Date.Now.ToString("HH:mm")
    End Function

    <Fact>
    Public Sub BugununProgrami_GunTarihAralikSilinmisVeSonEslesen()
        ' Programs 0 and 2 both match today and program 3 matches but is marked deleted, so the
        ' expected Program_2 shows that the last undeleted match wins.
        Programlarla(Program(0, "Gün", GunAdi(Date.Today)), Program(1, "Tarih", Tarih(-1) & "-" & Tarih(0)),
                     Program(2, "Tarih Aralığı", Tarih(-1) & "-" & Tarih(1)), Program(3, "Gün", GunAdi(Date.Today), sil:="1"))
        Assert.Equal("Program_2", MdlAutoPlayList_.ActiveMusicList)
        Assert.Equal("Uzman Zil - Aktif Program: E2", Ana.Text)

        Programlarla(Program(0, "Gün", GunAdi(Date.Today)), Program(1, "Tarih", Tarih(-1) & "-" & Tarih(0)),
                     Program(2, "Tarih Aralığı", Tarih(1) & "-" & Tarih(2)))
        Assert.Equal("Program_1", MdlAutoPlayList_.ActiveMusicList)

        ' Program 1 has type Tarih with a range that spans today, yet Program_0 is expected, so
        ' under that type such a range does not match; a Gün list of two days that includes today
        ' does.
        Programlarla(Program(0, "Gün", GunAdi(Date.Today.AddDays(1)) & "-" & GunAdi(Date.Today)), Program(1, "Tarih", Tarih(-1) & "-" & Tarih(1)),
                     Program(2, "Gün", GunAdi(Date.Today.AddDays(1))))
        Assert.Equal("Program_0", MdlAutoPlayList_.ActiveMusicList)

        ' None of these matches: tomorrow's day, a range already past, and today's date marked
        ' deleted.
        Programlarla(Program(0, "Gün", GunAdi(Date.Today.AddDays(1))), Program(1, "Tarih Aralığı", Tarih(-2) & "-" & Tarih(-1)),
                     Program(2, "Tarih", Tarih(0), sil:="1"))
        Assert.Equal("Program Yok", MdlAutoPlayList_.ActiveMusicList)
        Assert.Equal("Uzman Zil - Aktif Program Yok", Ana.Text)
    End Sub

    <Fact>
    Public Sub ZamanlanmisSlot_YalnizDakikasindaBirKezCalarEksikZiliBildirir()
        ' The minute is read once, so every due slot is compared with the same "HH:mm".
        Dim dakika = Simdi()
        ' Slot 0 is due (its bell file is missing); slot 3 is due at another minute; slot 6 is due now but has no bell.
        Baslat(BugunkuProgram("Sabahci_Ders_1_Ogrenci_Zili_Giris_Saat=" & dakika, "Sabahci_Ders_1_Ogrenci_Zili_Giris=yok.wav",
                              "Sabahci_Ders_2_Ogrenci_Zili_Giris_Saat=" & Date.Now.AddMinutes(2).ToString("HH:mm"), "Sabahci_Ders_2_Ogrenci_Zili_Giris=zil.wav",
                              "Sabahci_Ders_3_Ogrenci_Zili_Giris_Saat=" & dakika))
        ' A due slot is not played at once: RunPlayList records its index in Indexx and starts the
        ' ten-second timer.
        MdlAutoPlayList_.RunPlayList()
        Assert.True(Ana.TmrTenSecondSleep.Enabled)
        Assert.Equal(0, MdlAutoPlayList_.Indexx)

        Ana.TmrTenSecondSleep.Stop()
        ' Run again within the same minute, the slot that has already fired starts nothing.
        MdlAutoPlayList_.Indexx = -1
        MdlAutoPlayList_.RunPlayList()
        Assert.False(Ana.TmrTenSecondSleep.Enabled)

        ' Loading the schedule again lets its slots fire again.
        Yukle()
        MdlAutoPlayList_.RunPlayList()
        Assert.True(Ana.TmrTenSecondSleep.Enabled)
        Assert.Equal(0, MdlAutoPlayList_.Indexx)

        ' TenSecondSleep, the timer's work, is called directly; yok.wav was never written, so it
        ' opens a message box, which Diyalog closes and whose text it returns.
        Dim mesaj = Diyalog(Sub() MdlAutoPlayList_.TenSecondSleep())
        Assert.Contains("Dosya Bulunamadı", mesaj)
    End Sub

    <Fact>
    Public Sub OgretmenZili_AnonsYoksaDogrudanDersSesindeMuzik()
        Dim muzik = Path.Combine(Klasor, "Müzikler", "Parca.wav")
        Baslat(BugunkuProgram("Sabahci_Ders_1_Ogretmen_Zili_Saat=" & Simdi(), "Sabahci_Ders_1_Ogretmen_Zili=zil.wav",
                              "Sabahci_Ders_1_Ogretmen_Zili_Muzik=ParcaListesi1", "DersSesSeviyesi=80", "TenefusSesSeviyesi=50",
                              "[ParcaListesi1]", "ParcaSayisi=1", "Muzik0=" & muzik))
        ' Bell files are looked up in Müzikler\Müzikler, while the track is given by its full
        ' path.
        Wav(Path.Combine(Klasor, "Müzikler", "Müzikler", "zil.wav"), 0.2)
        Wav(muzik, 3)
        MdlAutoPlayList_.RunPlayList()
        Assert.Equal(MdlAutoPlayList_.CalanMuzik.AnonsuCalacak, CType(MdlAutoPlayList_.CalanMuzikNo, MdlAutoPlayList_.CalanMuzik))
        MdlAutoPlayList_.TenSecondSleep()
        Assert.Equal(0.2, mdlGlobal.Muzik.Ses.Duration, 2)
        ' 400 ms is longer than the 0.2 s bell, so the bell ends and, with no announcement set,
        ' the chain goes straight on to the 3 s track.
        Pompala(400)
        Assert.Equal(3.0, mdlGlobal.Muzik.Ses.Duration, 2)
        ' DersSesSeviyesi (80) decides the volume here, not TenefusSesSeviyesi (50).
        Assert.Equal(MdlAutoPlayList_.CalanMuzik.ZilCalacak, CType(MdlAutoPlayList_.CalanMuzikNo, MdlAutoPlayList_.CalanMuzik))
        ' Level 80 is 64 after SesAyarla's square, which Muzik.SesAyarla maps to -(5000 - 64 * 50).
        Assert.Equal(-1800, mdlGlobal.Muzik.Ses.Volume)
        ' The chain runs in UI handlers, so an exception in it would show up in Hata.
        Assert.Null(Hata)
    End Sub

    <Fact>
    Public Sub ZilAyari_YenidenBaslayincaKendiAnahtarindaBulunur()
        Baslat(BugunkuProgram())
        With mdlGlobal.globalMuzik.Oglenci_.Ders_3
            .Giris.Saat = "13:00"
            .Ogretmen.Saat = "13:40"
            .Cikis.Saat = "13:50"
        End With
        ' Yukle raises Load again, which rereads the ini; the three times survive only if each was
        ' written under its own key.
        Yukle()
        With mdlGlobal.globalMuzik.Oglenci_.Ders_3
            Assert.Equal({"13:00", "13:40", "13:50"}, {.Giris.Saat, .Ogretmen.Saat, .Cikis.Saat})
        End With
        Assert.Contains("Oglenci_Ders_3_Ogretmen_Zili_Saat=13:40", File.ReadAllText(MuzikIni))
    End Sub

    <Fact>
    Public Sub ParcaListesi_EklemeBoslukSuzSiraylaYazar()
        ' Tracks sit in slots 0, 4 and 9, with gaps between them.
        Baslat("[Genel_Ayarlar]" & vbLf & "[Liste1]" & vbLf & "Muzik0=a.mp3" & vbLf & "Muzik4=b.mp3" & vbLf & "Muzik9=c.mp3" & vbLf)
        Dim liste As New ClsCalmaListesi.ParcaListesi("Liste1")
        ' Add writes the tracks in order, so a, b and c move to slots 0 to 2, x follows at 3, and
        ' slots 4 to 9 are emptied.
        liste.Add("x.mp3")
        Dim yuvalar = Enumerable.Range(0, 10).Select(Function(i) CStr(mdlGlobal.iniOkuMuzik("Liste1", "Muzik" & i, 0)))
        Assert.Equal({"a.mp3", "b.mp3", "c.mp3", "x.mp3", "", "", "", "", "", ""}, yuvalar)
    End Sub

    <Fact>
    Public Sub CalmaPlani_DoksanSatirSiraylaKendiZilSaatiyle()
        Dim adlar As New List(Of String), saatler As New List(Of String), satirlar As New List(Of String)
        For Each vardiya In {({"Sabahci", "Sabahçı"}), ({"Oglenci", "Öğlenci"})}
            For ders = 1 To 15
                For Each zil In {({"Ogrenci_Zili_Giris", "Giriş"}), ({"Ogretmen_Zili", "Öğretmen"}), ({"Ogrenci_Zili_Cikis", "Çıkış"})}
                    ' There are 2 shifts × 15 lessons × 3 bells = 90 entries, each one minute
                    ' after the last from 06:00; entry 60 is TimeSpan(6, 60, 0), which is 07:00.
                    Dim saat = New TimeSpan(6, saatler.Count, 0).ToString("hh\:mm")
                    adlar.Add(vardiya(1) & " Ders" & ders & " " & zil(1))
                    saatler.Add(saat)
                    satirlar.Add(vardiya(0) & "_Ders_" & ders & "_" & zil(0) & "_Saat=" & saat)
                Next
            Next
        Next
        Baslat(BugunkuProgram(satirlar.ToArray))
        Dim plan = mdlGlobal.globalMuzik.CalmaPlani.Cast(Of ClsCalmaListesi.MultiCalmaPlani)()
        ' Equal lists mean CalmaPlani follows exactly this nesting order (shift, then lesson, then
        ' bell) and keeps each bell's own time.
        Assert.Equal(adlar, plan.Select(Function(s) s.Ad))
        Assert.Equal(saatler, plan.Select(Function(s) s.Saat))
    End Sub
End Class
