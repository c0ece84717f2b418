Imports System.IO
Imports JalreRix

''' <summary>
''' The settings side of the program: the program list, the new-program wizard, the edit chain, the
''' music lists and the checks their screens make, each reached from the main window as a user would.
''' </summary>
Public Class ProgramTestleri
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The wizard and the edit chain disable the main window's buttons until they end.
        Ana.GosterGizle(True, True)
        Temizle()
    End Sub

    <Fact>
    Public Sub ProgramListesi_SilerAmaAktifProgramiKorur()
        Baslat(BugunkuProgram("[Program_1]", "Sil=0", "ListeAdi=Program 1", "Etiket=Akşam", "[Program_100]", "Sil=0", "ListeAdi=Program 100", "Etiket=Yüz"))
        Ana.BtnAyarlar.PerformClick()
        Dim liste = Ekran(Of FrmCalmaListesi)()
        Assert.Equal({"Program 0  -  Sabah", "Program 1  -  Akşam", "Program 100  -  Yüz"}, liste.lstListe.Items.Cast(Of String))
        ' A three-digit program is the one deleted, not the one selected before it.
        liste.lstListe.SelectedIndex = 1
        liste.lstListe.SelectedIndex = 2
        Diyalog(Sub() liste.BtnProgramSil.PerformClick(), "Yes")
        Assert.DoesNotContain("[Program_100]", File.ReadAllText(MuzikIni))
        Assert.Contains("[Program_1]", File.ReadAllText(MuzikIni))
        liste.lstListe.SelectedIndex = 1
        Assert.Contains("Programı Silmek İstiyormusunuz", Diyalog(Sub() liste.BtnProgramSil.PerformClick(), "Yes"))
        Assert.DoesNotContain("[Program_1]", File.ReadAllText(MuzikIni))
        liste.lstListe.SelectedIndex = 0
        Assert.Contains("Aktif Program Silinemez", Diyalog(Sub() liste.BtnProgramSil.PerformClick()))
        Assert.Contains("[Program_0]", File.ReadAllText(MuzikIni))
        Assert.Single(liste.lstListe.Items)
    End Sub

    <Fact>
    Public Sub ProgramListesi_SecmedenDuzenleUyarir()
        Baslat(BugunkuProgram())
        Ana.BtnAyarlar.PerformClick()
        Dim liste = Ekran(Of FrmCalmaListesi)()
        Assert.Contains("Güncelleme Yapacağınız Programı Seçiniz", Diyalog(Sub() liste.BtnProgramDuzenle.PerformClick()))
        Assert.Same(liste, Ana.PnlIcerik.Controls(0))
    End Sub

    <Fact>
    Public Sub YeniProgram_SihirbazSonundaKaydedilirVeAnaEkranaDoner()
        ' Numbers are not reused, so after many deleted programs the next one is numbered past 100.
        Baslat(BugunkuProgram().Replace("Son_Liste=0", "Son_Liste=100"))
        Dim ayar = YeniProgramAyarlari()
        Dim bugun = Date.Now.ToString("dddd")
        ayar.TxtEtiket.Text = "Öğle"
        ayar.CmbCalmaTipi.SelectedIndex = 0
        ayar.CmbGun.SelectedIndex = ayar.CmbGun.Items.IndexOf(bugun)
        ayar.BtnEkleCikar.PerformClick()
        ayar.BtnKaydet.PerformClick()
        Assert.Equal("Öğle", Deger("Program_101", "Etiket"))
        Assert.Equal("Gün", Deger("Program_101", "CalmaTipi"))
        Assert.Equal(bugun, Deger("Program_101", "CalmaZamani"))
        Assert.Equal("09:00", Deger("Program_101", "Sabahci_Ders_1_Ogrenci_Zili_Giris_Saat"))
        Assert.Equal("09:00", Ekran(Of FrmAktifListe)().LvwCalmaPlani.Items(0).SubItems(1).Text)
        Assert.Equal("Uzman Zil - Aktif Program: Öğle", Ana.Text)
        Ana.BtnAyarlar.PerformClick()
        Assert.Contains("Program 101  -  Öğle", Ekran(Of FrmCalmaListesi)().lstListe.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub YeniProgram_IptalYeniBolumuSiler()
        Baslat(BugunkuProgram())
        Ana.BtnAyarlar.PerformClick()
        Ekran(Of FrmCalmaListesi)().BtnYeniProgram.PerformClick()
        Assert.Contains("[Program_1]", File.ReadAllText(MuzikIni))
        Ekran(Of FrmNewDersSaatleri)().Button48.PerformClick()
        Assert.DoesNotContain("[Program_1]", File.ReadAllText(MuzikIni))
        Assert.Equal("0", Deger("Genel_Ayarlar", "Son_Liste"))
        Assert.Single(Ekran(Of FrmCalmaListesi)().lstListe.Items)
    End Sub

    <Fact>
    Public Sub ProgramDuzenle_SaatZilVeMuzikEkranlariSirayla()
        Baslat(BugunkuProgram("Sabahci_Ders_9_Ogrenci_Zili_Giris=zil.wav", "[ParcaListesi1]", "Sil=0", "ParcaListesiAdi=Parça Listesi 1"))
        Dim saat = ProgramiDuzenle()
        saat.txtS011.Text = "08:30"
        Assert.Equal("08:30", Deger("Program_0", "Sabahci_Ders_1_Ogrenci_Zili_Giris_Saat"))
        saat.Button47.PerformClick()
        ' Tümünü Sil empties the morning entry bells. The screen it replaced is released.
        Dim zil = Ekran(Of FrmDersZilleri)()
        Pompala(50)
        Assert.True(saat.IsDisposed)
        zil.Button78.PerformClick()
        Assert.Equal("", Deger("Program_0", "Sabahci_Ders_9_Ogrenci_Zili_Giris"))
        zil.Button47.PerformClick()
        zil.Button49.PerformClick()
        Dim anons = Ekran(Of FrmAnonsYayinlari)()
        anons.BtnIleri.PerformClick()
        anons.Button47.PerformClick()
        ' Tümüne Uygula: the list picked for lesson 1 goes to all fifteen lessons.
        Dim muzik = Ekran(Of FrmDersMuzikleri)()
        muzik.CheckBox74.Checked = True
        Modal(Of FrmGenelParcaListesi)(Sub() muzik.Button2.PerformClick(),
                                       Sub(f)
                                           f.LstParcaList.SelectedIndex = 0
                                           f.BtnKaydet.PerformClick()
                                       End Sub)
        Assert.Equal("ParcaListesi1", Deger("Program_0", "Sabahci_Ders_15_Ogretmen_Zili_Muzik"))
        muzik.Button47.PerformClick()
        muzik.Button4.PerformClick()
        Assert.Equal("Sabah", Ekran(Of FrmProgramAyarlari)().TxtEtiket.Text)
        Assert.Null(Hata)
    End Sub

    <Fact>
    Public Sub ParcaListeleri_EklenirSilinirSecilirParcaCikarilir()
        Baslat("[Genel_Ayarlar]" & vbLf & "Son_Parca=100" & vbLf & "[ParcaListesi1]" & vbLf & "Sil=0" & vbLf & "ParcaListesiAdi=Parça Listesi 1" & vbLf &
               "ParcaSayisi=2" & vbLf & "Muzik0=a.wav" & vbLf & "Muzik1=b.wav" & vbLf)
        Dim listeler As New FrmGenelParcaListesi
        listeler.Show()
        ' Numbers are not reused, so after many deleted lists the next one is numbered past 100.
        ' Adding clears the selection made before it.
        listeler.LstParcaList.SelectedIndex = 0
        listeler.BtnEkle.PerformClick()
        Assert.Contains("Silmek İstediğiniz Parçayı Seçiniz", Diyalog(Sub() listeler.BtnSil.PerformClick()))
        Assert.Equal({"Parça Listesi 1", "Parça Listesi 101"}, listeler.LstParcaList.Items.Cast(Of String))
        listeler.LstParcaList.SelectedIndex = 1
        Diyalog(Sub() listeler.BtnSil.PerformClick(), "Yes")
        Assert.DoesNotContain("[ParcaListesi101]", File.ReadAllText(MuzikIni))
        listeler.LstParcaList.SelectedIndex = 0
        listeler.BtnKaydet.PerformClick()
        Assert.Equal("ParcaListesi1", listeler.SecilenListe)

        Dim parcalar As New FrmGenelParcaListesiDuzenle With {.DuzenlenecekParcaListesi = "ParcaListesi1"}
        parcalar.Show()
        parcalar.LstMuzikList.SelectedIndex = 0
        Diyalog(Sub() parcalar.BtnSil.PerformClick(), "Yes")
        parcalar.Close()
        Assert.Equal("1", Deger("ParcaListesi1", "ParcaSayisi"))
        Assert.Equal("b.wav", Deger("ParcaListesi1", "Muzik0"))
        Assert.Equal("", Deger("ParcaListesi1", "Muzik1"))
    End Sub

    <Fact>
    Public Sub SaatKutulari_24Ve60YuvarlanirTusTusYazilir()
        Baslat(BugunkuProgram())
        Dim saat = ProgramiDuzenle()
        saat.txtS011.Text = "24:15"
        Assert.Equal("00:15", saat.txtS011.Text)
        Assert.Equal("00:15", Deger("Program_0", "Sabahci_Ders_1_Ogrenci_Zili_Giris_Saat"))
        saat.MaskedTextBox72.Text = "09:60"
        Assert.Equal("10:00", saat.MaskedTextBox72.Text)
        Assert.Equal("10:00", Deger("Program_0", "Oglenci_Ders_1_Ogrenci_Zili_Giris_Saat"))
        ' Typed key by key, the box holds an unfinished time until its last digit. The keys reach
        ' the hosted screen, not the button of the screen it replaced.
        Assert.True(saat.ContainsFocus)
        Tusla(saat.txtS021, "083")
        Assert.Equal("", Deger("Program_0", "Sabahci_Ders_2_Ogrenci_Zili_Giris_Saat"))
        Tusla(saat.txtS021, "0")
        Assert.Equal("08:30", Deger("Program_0", "Sabahci_Ders_2_Ogrenci_Zili_Giris_Saat"))
        ' A time out of range sends the box back to its empty mask and clears the stored time.
        saat.txtS011.Text = "25:00"
        Assert.Equal("  :", saat.txtS011.Text)
        Assert.Equal("", Deger("Program_0", "Sabahci_Ders_1_Ogrenci_Zili_Giris_Saat"))
        saat.txtS011.Text = "24:60"
        Assert.Equal("01:00", Deger("Program_0", "Sabahci_Ders_1_Ogrenci_Zili_Giris_Saat"))
    End Sub

    <Fact>
    Public Sub ProgramAyarlari_EksikAyarlaKaydetmez()
        Baslat(BugunkuProgram())
        Dim ayar = YeniProgramAyarlari()
        ayar.BtnKaydet.PerformClick()
        Assert.Equal("Programın Tanımlayıcı Etiketi Boş Bırakılamaz", ayar.ErrBosBirakilamaz.GetError(ayar.TxtEtiket))
        Assert.Equal("Çalma Tipi Seçimi Yapmadanız", ayar.ErrBosBirakilamaz.GetError(ayar.CmbCalmaTipi))
        ayar.TxtEtiket.Text = "Sınav"
        ayar.CmbCalmaTipi.SelectedIndex = 0
        ' Hafta İçi added, then taken out again, leaves no day.
        ayar.BtnEkleCikar.PerformClick()
        ayar.BtnEkleCikar.PerformClick()
        Assert.Contains("Çalma Zamanı Seçmeden Ayarları Kaydedemezsiniz", Diyalog(Sub() ayar.BtnKaydet.PerformClick()))
        ayar.CmbCalmaTipi.SelectedIndex = 2
        ayar.CalBaslangic.SetDate(Date.Today.AddDays(7))
        Assert.Contains("Tarih Aralığı Uygulamak İçin 2 Tarih Seçmelisiniz", Diyalog(Sub() ayar.BtnKaydet.PerformClick()))
        ayar.CalBitis.SetDate(Date.Today)
        Assert.Contains("Bitiş Tarihinden", Diyalog(Sub() ayar.BtnKaydet.PerformClick()))
        Assert.Equal("", Deger("Program_1", "Etiket"))
        Assert.Same(ayar, Ana.PnlIcerik.Controls(0))
    End Sub

    <Fact>
    Public Sub ProgramAyarlari_KayitliTarihAraligiYenidenKaydedilir()
        Dim aralik = Date.Today.AddDays(-1).ToShortDateString & "-" & Date.Today.AddDays(1).ToShortDateString
        Baslat(BugunkuProgram().Replace("CalmaTipi=Gün", "CalmaTipi=Tarih Aralığı").Replace("CalmaZamani=" & Date.Now.ToString("dddd"), "CalmaZamani=" & aralik))
        ProgramiDuzenle().Button47.PerformClick()
        Ekran(Of FrmDersZilleri)().Button47.PerformClick()
        Ekran(Of FrmDersZilleri)().Button49.PerformClick()
        Ekran(Of FrmAnonsYayinlari)().BtnIleri.PerformClick()
        Ekran(Of FrmAnonsYayinlari)().Button47.PerformClick()
        Ekran(Of FrmDersMuzikleri)().Button47.PerformClick()
        Ekran(Of FrmDersMuzikleri)().Button4.PerformClick()
        Assert.Null(Diyalog(Sub() Ekran(Of FrmProgramAyarlari)().BtnKaydet.PerformClick()))
        Assert.Equal(aralik, Deger("Program_0", "CalmaZamani"))
        Assert.IsType(Of FrmAktifListe)(Ana.PnlIcerik.Controls(0))
    End Sub

    <Fact>
    Public Sub Seciciler_BaskaKlasordekiDosyayiKopyalarAdiniSaklar()
        Baslat(BugunkuProgram())
        Dim kaynak = Path.Combine(Path.GetTempPath(), "JalreRixSecim")
        Wav(Path.Combine(kaynak, "giris.wav"), 0.1)
        Wav(Path.Combine(kaynak, "duyuru.wav"), 0.1)
        Dim zilKlasoru = Path.Combine(Klasor, "Müzikler", "Müzikler", "giris.wav")
        Wav(zilKlasoru, 0.2)
        ProgramiDuzenle().Button47.PerformClick()
        Dim zil = Ekran(Of FrmDersZilleri)()
        ' The music folder's own file is used as it is; a same-named file from elsewhere replaces it.
        DosyaSec(Sub() zil.Button1.PerformClick(), zilKlasoru)
        Assert.Equal("giris.wav", Deger("Program_0", "Sabahci_Ders_1_Ogrenci_Zili_Giris"))
        Assert.Equal(3244, New FileInfo(zilKlasoru).Length)
        DosyaSec(Sub() zil.Button1.PerformClick(), Path.Combine(kaynak, "giris.wav"))
        Assert.Equal(New FileInfo(Path.Combine(kaynak, "giris.wav")).Length, New FileInfo(zilKlasoru).Length)
        zil.Button47.PerformClick()
        zil.Button49.PerformClick()
        DosyaSec(Sub() Ekran(Of FrmAnonsYayinlari)().Button1.PerformClick(), Path.Combine(kaynak, "duyuru.wav"))
        Assert.Equal("duyuru.wav", Deger("Program_0", "Sabahci_Ders_1_Ogrenci_Zili_Giris_Anons"))
        Assert.True(File.Exists(Path.Combine(Klasor, "Müzikler", "Anonslar", "duyuru.wav")))
        ' With the Anonslar folder gone the copy fails: the user is told, and no lesson gets the name.
        Directory.Delete(Path.Combine(Klasor, "Müzikler", "Anonslar"), True)
        Assert.Contains("Anonslar", DosyaSec(Sub() Ekran(Of FrmAnonsYayinlari)().Button1.PerformClick(), Path.Combine(kaynak, "giris.wav")))
        Assert.Equal("duyuru.wav", Deger("Program_0", "Sabahci_Ders_1_Ogrenci_Zili_Giris_Anons"))
        Directory.Delete(kaynak, True)
    End Sub

    ''' <summary>The screen hosted in the main window's panel, as the program shows it.</summary>
    Private Function Ekran(Of T As Form)() As T
        Return Assert.IsType(Of T)(Ana.PnlIcerik.Controls(0))
    End Function

    ''' <summary>Types the text into the box one character at a time, as the keyboard does.</summary>
    Private Sub Tusla(ByVal kutu As Control, ByVal metin As String)
        Dim islem = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c In metin
            islem.Invoke(kutu, {Message.Create(kutu.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
    End Sub

    Private Function Deger(ByVal bolum As String, ByVal anahtar As String) As String
        Return CStr(mdlGlobal.iniOkuMuzik(bolum, anahtar))
    End Function

    ''' <summary>Program list → Program_0 → Program Düzenle: the edit chain's first screen.</summary>
    Private Function ProgramiDuzenle() As FrmDersSaatleri
        Ana.BtnAyarlar.PerformClick()
        Dim liste = Ekran(Of FrmCalmaListesi)()
        liste.lstListe.SelectedIndex = 0
        liste.BtnProgramDuzenle.PerformClick()
        Return Ekran(Of FrmDersSaatleri)()
    End Function

    ''' <summary>Yeni Program, a lesson time typed, then İleri through the wizard's screens to its last one.</summary>
    Private Function YeniProgramAyarlari() As FrmProgramAyarlari
        Ana.BtnAyarlar.PerformClick()
        Ekran(Of FrmCalmaListesi)().BtnYeniProgram.PerformClick()
        Ekran(Of FrmNewDersSaatleri)().txtS011.Text = "09:00"
        ' Geri from the bell screen brings the typed time back.
        Ekran(Of FrmNewDersSaatleri)().Button49.PerformClick()
        Ekran(Of FrmNewDersZilleri)().Button46.PerformClick()
        Assert.Equal("09:00", Ekran(Of FrmNewDersSaatleri)().txtS011.Text)
        Ekran(Of FrmNewDersSaatleri)().Button49.PerformClick()
        ' Each screen shows its morning panel first; its İleri there opens the afternoon panel.
        Dim zil = Ekran(Of FrmNewDersZilleri)()
        zil.Button47.PerformClick()
        zil.Button49.PerformClick()
        Dim anons = Ekran(Of FrmNewAnonsYayinlari)()
        anons.Button47.PerformClick()
        anons.Button146.PerformClick()
        Dim muzik = Ekran(Of FrmNewDersMuzikleri)()
        muzik.Button49.PerformClick()
        muzik.Button4.PerformClick()
        Return Ekran(Of FrmProgramAyarlari)()
    End Function

    ''' <summary>
    ''' Runs the action; the file dialog it opens is given the path and confirmed. A message window
    ''' that follows is closed, and its text returned.
    ''' </summary>
    Private Function DosyaSec(ByVal islem As Action, ByVal yol As String) As String
        Dim mesaj As String = Nothing
        Dim secici As Form = Nothing
        Dim zaman As New Timer With {.Interval = 50}
        AddHandler zaman.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(x) x.Modal AndAlso x.Visible AndAlso x IsNot secici)
                                   If f Is Nothing Then Return
                                   Dim kutular = Alt(f)
                                   Dim yolKutusu = kutular.OfType(Of ComboBox)().FirstOrDefault(Function(k) k.DropDownStyle = ComboBoxStyle.DropDown)
                                   If yolKutusu Is Nothing Then
                                       mesaj = PencereMetni(f)
                                       f.Close()
                                   Else
                                       secici = f
                                       yolKutusu.Text = yol
                                       kutular.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
                                   End If
                               End Sub
        zaman.Start()
        islem()
        zaman.Stop()
        Return mesaj
    End Function
End Class
