''' <summary>
''' Edits one music list's play schedule: its label, a play type (day, date or date range) and the
''' chosen times, which are kept in the CalmaZamani list. Load fills the form from TempGlobalMuzik
''' or globalMuzik, depending on CagiranTipi. The type combo, the add/remove button and the two
''' calendars then edit CalmaZamani, with the visible controls deciding which kind of value is
''' handled. Saving validates the input, writes Etiket, CalmaTipi and the "-"-joined times to the
''' ini section named by AktifListeAdi, closes the form and asks FrmMDI to refresh.
''' </summary>
Public Class FrmProgramAyarlari

#Region "Genel Değişkenler & Fonksiyonlar"
    ''' <summary>
    ''' Ini section name: the list name with spaces turned into underscores, so "Sabah Listesi"
    ''' becomes "Sabah_Listesi".
    ''' </summary>
    Private AktifListeAdi As String
    Private AktifMuzikListesi As String
    ''' <summary>
    ''' Working set of times. It holds weekday names, short date strings, or exactly two dates
    ''' (start then end) in range mode, and is joined with "-" for the status text and the saved
    ''' value.
    ''' </summary>
    Dim CalmaZamani As New ArrayList
    Private TrhBasla As String
    Private TrhBitis As String
    Private GetCalmaTipi As String
    Private GetCalmaZamani As String 'Dizi içerisinde atamak için kullanılıyor..
    ''' <summary>
    ''' Set by the caller before the form is shown. "Wizard" makes Load read from TempGlobalMuzik;
    ''' any other value reads from globalMuzik.
    ''' </summary>
    Public CagiranTipi As String
#End Region


#Region "Form Fonksiyonları"
    ''' <summary>
    ''' Visibility also acts as the mode flag, because the add/remove handler checks CmbGun.Visible
    ''' and then DtPicTarih.Visible to choose what to add or remove.
    ''' </summary>
    Private Sub AktifPasif(ByVal SelectGun As Boolean, ByVal SelectTarih As Boolean, ByVal SelectAralik As Boolean, ByVal BtnIslem As Boolean)
        CmbGun.Visible = SelectGun
        DtPicTarih.Visible = SelectTarih
        CalBaslangic.Visible = SelectAralik
        CalBitis.Visible = SelectAralik
        BtnEkleCikar.Visible = BtnIslem
    End Sub
#End Region

#Region "Listele Ayarları Formu Kontrolü"
    Private Sub FrmListeAyarlari_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If CagiranTipi = "Wizard" Then
            TxtListeAdi.Text = TempGlobalMuzik.ListelAyarlar_.ListeAdi
            TxtEtiket.Text = TempGlobalMuzik.ListelAyarlar_.Etiket
            GetCalmaTipi = TempGlobalMuzik.ListelAyarlar_.CalmaTipi
            GetCalmaZamani = TempGlobalMuzik.ListelAyarlar_.CalmaZamani
            AktifListeAdi = TempGlobalMuzik.ListelAyarlar_.ListeAdi.Replace(" ", "_")
        Else
            TxtListeAdi.Text = globalMuzik.ListelAyarlar_.ListeAdi
            TxtEtiket.Text = globalMuzik.ListelAyarlar_.Etiket
            GetCalmaTipi = globalMuzik.ListelAyarlar_.CalmaTipi
            GetCalmaZamani = globalMuzik.ListelAyarlar_.CalmaZamani
            AktifListeAdi = globalMuzik.ListelAyarlar_.ListeAdi.Replace(" ", "_")
        End If

        ' The stored type text maps to combo index 0, 1 or 2. Any other text leaves the combo
        ' unselected.
        If GetCalmaTipi = "Gün" Then 'Gün
            CmbCalmaTipi.SelectedIndex = 0
            Dim CalmaGunleri As String = iniOkuMuzik(AktifListeAdi, "CalmaZamani", MedkaFixed.Fixed.IniValueType.String)

        ElseIf GetCalmaTipi = "Tarih" Then 'Tarih
            CmbCalmaTipi.SelectedIndex = 1
            Dim CalmaGunleri As String = iniOkuMuzik(AktifListeAdi, "CalmaZamani", MedkaFixed.Fixed.IniValueType.String)
        ElseIf GetCalmaTipi = "Tarih Aralığı" Then
            CmbCalmaTipi.SelectedIndex = 2
            Dim CalmaGunleri As String = iniOkuMuzik(AktifListeAdi, "CalmaZamani", MedkaFixed.Fixed.IniValueType.String)
        End If
        ToolBildiri.Text = "Program Çalma Zamanı: " & GetCalmaZamani
        ' This runs after SelectedIndex is set because a changed index raises
        ' CmbCalmaTipi_SelectedIndexChanged, which clears CalmaZamani. For example,
        ' "Pazartesi-Cuma" becomes two items.
        CalmaZamani.AddRange(GetCalmaZamani.Split("-"))
    End Sub
#End Region

#Region "CalmaTipi Ayırıcı"
    Private Sub CmbCalmaTipi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbCalmaTipi.SelectedIndexChanged
        ' Changing the type empties the list, since day names, single dates and range endpoints
        ' can't be mixed.
        ErrBosBirakilamaz.Clear()
        If CmbCalmaTipi.SelectedIndex = 0 Then 'Gün
            AktifPasif(True, False, False, True)
            ' Index 0 of CmbGun is the all-weekdays choice handled in the add/remove click.
            CmbGun.SelectedIndex = 0
        ElseIf CmbCalmaTipi.SelectedIndex = 1 Then 'Tarih
            AktifPasif(False, True, False, True)
        ElseIf CmbCalmaTipi.SelectedIndex = 2 Then
            ' Range mode hides the button; the two dates arrive through the calendar DateChanged
            ' handlers instead.
            AktifPasif(False, False, True, False)
        End If
        Label4.Visible = True
        CalmaZamani.Clear()
        ToolBildiri.Text = "Program Çalma Zamanı: "
        BtnEkleCikar.Text = "Ekle"

    End Sub
#End Region

#Region "Ekle Kaldır Butonu ve İşlemleri"
    Private Sub BtnEkleCikar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEkleCikar.Click
        If BtnKaydet.Text = "Kaydedildi" Then BtnKaydet.Text = "Değişiklikleri Kadet"
        ' The button text is the toggle state: "Ekle" adds the current selection and "Çıkar"
        ' removes it.
        If BtnEkleCikar.Text = "Ekle" Then
            If CmbGun.Visible = True Then
                ' The weekday choice replaces the whole list with Monday to Friday, dropping any
                ' earlier entries.
                If CmbGun.SelectedIndex = 0 Then
                    CalmaZamani.Clear()
                    CalmaZamani.Add("Pazartesi")
                    CalmaZamani.Add("Salı")
                    CalmaZamani.Add("Çarşamba")
                    CalmaZamani.Add("Perşembe")
                    CalmaZamani.Add("Cuma")
                Else
                    CalmaZamani.Add(CmbGun.Text)
                End If
            ElseIf DtPicTarih.Visible = True Then
                CalmaZamani.Add(DtPicTarih.Value.ToShortDateString)
            End If
            BtnEkleCikar.Text = "Çıkar"
        Else
            If BtnEkleCikar.Text = "Çıkar" Then
                If CmbGun.Visible = True Then
                    If CmbGun.SelectedIndex = 0 Then
                        For Each Gun As String In New String() {"Pazartesi", "Salı", "Çarşamba", "Perşembe", "Cuma"}
                            ' ArrayList.Remove drops only the first match and does nothing when
                            ' the item is absent.
                            CalmaZamani.Remove(Gun)
                        Next
                    Else
                        CalmaZamani.Remove(CmbGun.Text)
                    End If
                ElseIf DtPicTarih.Visible = True Then
                    CalmaZamani.Remove(DtPicTarih.Value.ToShortDateString)
                End If
            End If
            BtnEkleCikar.Text = "Ekle"
        End If
        ' Rebuilds the status text from the list, leaving a trailing "-", for example
        ' "Pazartesi-Salı-".
        ToolBildiri.Text = "Program Çalma Zamanı: "
        For Each ToplamGunler In CalmaZamani
            ToolBildiri.Text += ToplamGunler & "-"
        Next
    End Sub
#End Region

#Region "Gün & Tarihi Gün Kontrolcüsü"
    Private Sub CmbGun_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbGun.SelectedIndexChanged
        ' Keeps the button label in step with whether the picked day is already in the list, so
        ' the next click removes it instead of adding it twice.
        Dim KontrolEt As Boolean = CalmaZamani.Contains(CmbGun.Text)
        If KontrolEt = True Then
            BtnEkleCikar.Text = "Çıkar"
        ElseIf KontrolEt = False Then
            BtnEkleCikar.Text = "Ekle"
        End If
    End Sub

    Private Sub DtPicTarih_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DtPicTarih.ValueChanged
        ErrBosBirakilamaz.Clear()
        Dim KontrolEt As Boolean = CalmaZamani.Contains(DtPicTarih.Value.ToShortDateString)
        If KontrolEt = True Then
            BtnEkleCikar.Text = "Çıkar"
        ElseIf KontrolEt = False Then
            BtnEkleCikar.Text = "Ekle"
        End If
    End Sub

#End Region

#Region "Tarihi Aralıkların Kontrolcüsü"
    ''' <summary>
    ''' Picking a start date resets the list to that one date, so it always sits at index 0.
    ''' </summary>
    Private Sub CalBaslangic_DateChanged_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles CalBaslangic.DateChanged
        CalmaZamani.Clear()
        TrhBasla = CalBaslangic.SelectionStart.ToShortDateString
        CalmaZamani.Add(TrhBasla)
        ToolBildiri.Text = "Program Çalma Zamanı: " & TrhBasla
    End Sub

    Private Sub CalBitis_DateChanged_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles CalBitis.DateChanged
        ' The count selects the case: 0 means there is no start yet, 1 appends the end date, and 2
        ' overwrites the end at index 1.
        If CalmaZamani.Count = 0 Then
            MsgBox("Öncelikle Başlangıç Tarihi Seçmelisiniz")
        ElseIf CalmaZamani.Count = 1 Then
            TrhBitis = CalBitis.SelectionStart.ToShortDateString
            ToolBildiri.Text = "Program Çalma Zamanı: " & TrhBasla & " ile " & TrhBitis & " arasında"
            CalmaZamani.Add(TrhBitis)
        ElseIf CalmaZamani.Count = 2 Then
            TrhBitis = CalBitis.SelectionStart.ToShortDateString
            CalmaZamani.Item(1) = TrhBitis
            ToolBildiri.Text = "Program Çalma Zamanı: " & TrhBasla & " ile " & TrhBitis & " arasında"
        End If
    End Sub
#End Region

#Region "Kaydet Düğmesi ve Kontrolcüsü"
    Private Sub BtnKaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnKaydet.Click
        ' Hata stays True while the input is valid; each failed check sets it to False, and all
        ' errors are still shown.
        Dim Hata As Boolean = True
        Dim CalmaTipiAyar As String = ""
        If TxtEtiket.Text = "" Then
            Hata = False
            ErrBosBirakilamaz.SetError(TxtEtiket, "Programın Tanımlayıcı Etiketi Boş Bırakılamaz")
        End If

        If CmbCalmaTipi.SelectedIndex = -1 Then
            Hata = False
            ErrBosBirakilamaz.SetError(CmbCalmaTipi, "Çalma Tipi Seçimi Yapmadanız")
        ElseIf CmbCalmaTipi.SelectedIndex = 2 Then
            ' A range needs exactly two entries. CDate parses them with the same current culture
            ' that ToShortDateString used to write them.
            If CalmaZamani.Count <> 2 Then
                Hata = False
                MsgBox("Tarih Aralığı Uygulamak İçin 2 Tarih Seçmelisiniz", MsgBoxStyle.Information, "Hata")
            Else
                TrhBasla = CStr(CalmaZamani(0))
                TrhBitis = CStr(CalmaZamani(1))
                Dim TrhBas As Date = CDate(TrhBasla)
                Dim TrhBit As Date = CDate(TrhBitis)
                ' Equal dates are rejected too, so the end must be strictly later than the start.
                If TrhBas >= TrhBit Then
                    Hata = False
                    MsgBox("Başlangıç Tarihi: " & TrhBasla & ", Bitiş Tarihinden: " & TrhBitis & " Büyük Olamaz", MsgBoxStyle.Information, "Hata")
                End If
            End If
        Else
            ' Day and date modes need at least one entry.
            If CalmaZamani.Count = 0 Then
                Hata = False
                MsgBox("Çalma Zamanı Seçmeden Ayarları Kaydedemezsiniz", MsgBoxStyle.Information, "Hata")
            End If
        End If


        If Hata = True Then
            iniYazMuzik(AktifListeAdi, "Etiket", TxtEtiket.Text)
            ' The combo text is saved, and Load later compares it against "Gün", "Tarih" and
            ' "Tarih Aralığı".
            iniYazMuzik(AktifListeAdi, "CalmaTipi", CmbCalmaTipi.Text)
            For Each ToplamGunler In CalmaZamani
                CalmaTipiAyar += ToplamGunler & "-"
            Next
            ' Cuts the final "-": "Pazartesi-Cuma-" becomes "Pazartesi-Cuma". Validation has
            ' already ensured the list is non-empty, so the length is at least 2.
            iniYazMuzik(AktifListeAdi, "CalmaZamani", CalmaTipiAyar.Remove(CalmaTipiAyar.Length - 1, 1))
            BtnKaydet.Text = "Kaydedildi"
            ' The ini values are written before the file check, the form closes, and then the MDI
            ' form reshows and displays the active list.
            Call iniFileControl()
            Me.Close()
            FrmMDI.GosterGizle(True, True)
            FrmMDI.AktifListeyiGoster()
        End If
    End Sub

    ''' <summary>
    ''' Editing the label clears the shown errors and marks the settings as unsaved again.
    ''' </summary>
    Private Sub TxtEtiket_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtEtiket.TextChanged
        ErrBosBirakilamaz.Clear()
        If BtnKaydet.Text = "Kaydedildi" Then BtnKaydet.Text = "Değişiklikleri Kadet"
    End Sub
#End Region

End Class
