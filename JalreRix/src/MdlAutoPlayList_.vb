''' <summary>
''' Chooses today's program from Muzik.ini and, minute by minute, starts the Zil, Anons and music of
''' its slots. ListControl scans the Program_N sections and hands the winner to UpdateActiveList.
''' UpdateActiveList rebuilds globalMuzik and flattens its Sabahci_ and Oglenci_ blocks into four
''' parallel 90-entry lists that share one slot index. Each RunPlayList call compares the current
''' HH:mm with those times, records the firing slot in Indexx, and queues the Zil for TenSecondSleep
''' through TenSleepNumarasi and TmrTenSecondSleep. PlayAnonsYurut and PlayTenefusMuzikleri then
''' take the same slot through Anons and music using CalanMuzikNo, and the first RunPlayList pass at
''' 00:00 reloads the whole schedule.
''' </summary>
Module MdlAutoPlayList_

    ''' <summary>
    ''' Used here only to convert the volume levels to Double before SesAyarla in
    ''' PlayTenefusMuzikleri.
    ''' </summary>
    Dim ClsFix As New MedkaFixed.Fixed(mdlBaslangisAyarlari.YeniAc)

    ''' <summary>
    ''' AnonsYayinlari, DersMuzikleri, DersSaatleri and DersZilleri are parallel 90-entry lists
    ''' filled by UpdateActiveList. Index i is slot i of the active program: Sabahci_ takes 0-44 and
    ''' Oglenci_ takes 45-89, with three entries per Ders in Giris, Ogretmen, Cikis order. For
    ''' example, index 47 is Oglenci_.Ders_1.Cikis (45 + 0*3 + 2). The four Get methods must keep
    ''' the same order, or the indexes stop lining up.
    ''' </summary>
    Dim AnonsYayinlari As New ArrayList
    Dim DersMuzikleri As New ArrayList
    Dim DersSaatleri As New ArrayList
    Dim DersZilleri As New ArrayList
    ''' <summary>
    ''' One flag per slot, indexes 0-89. RunPlayList sets a slot's flag when it starts that slot's
    ''' Zil, so the slot cannot fire again on later calls. TekrariEngelle clears the flags, and it
    ''' runs only when a program is loaded.
    ''' </summary>
    Dim MuzikCaliyormu(89) As Boolean
    ''' <summary>
    ''' Records which ProgramCalmaTipi branch chose the program that ListControl activates.
    ''' </summary>
    Dim ProgramTipi As Short = 0
    ''' <summary>
    ''' MüzikTipi fills Giris, Ogretmen and Cikis with slot offsets: Giris gets 0, 3, ..., 213,
    ''' Ogretmen gets 1, 4, ..., 214 and Cikis gets 2, 5, ..., 215.
    ''' </summary>
    Public Giris As New ArrayList
    Public Ogretmen As New ArrayList
    Public Cikis As New ArrayList
    ''' <summary>
    ''' Slot index (0-89) of the Zil that RunPlayList started last. TenSecondSleep, PlayAnonsYurut
    ''' and PlayTenefusMuzikleri all read their Zil, Anons and music from this same slot.
    ''' </summary>
    Public Indexx As Integer = 0
    ''' <summary>
    ''' Midnight guard. It is 1 after the 00:00 reload has run, and RunPlayList resets it to 0 at
    ''' any other minute, so the reload happens once per midnight.
    ''' </summary>
    Public GuncellemeCalistimi As Byte = 0
    ''' <summary>
    ''' The action TenSecondSleep should carry out, as a TenSleepSecond value; 0 means nothing is
    ''' queued.
    ''' </summary>
    Public TenSleepNumarasi As Integer = 0


    ''' <summary>
    ''' Ini section name of the program in use, such as Program_3, or Program Yok when nothing
    ''' matched today.
    ''' </summary>
    Public ActiveMusicList As String
    Public MuzikSirasiTenefuste As Boolean = False
    Public MuzikIndex As Byte = 0

    ''' <summary>
    ''' Loads today's program when Muzik.ini exists in the startup folder. Otherwise it creates the
    ''' file with empty Genel_Ayarlar values and stops TmrCal. On that path ListControl is not
    ''' called, so ActiveMusicList, globalMuzik and the slot lists keep whatever they held before.
    ''' </summary>
    Public Sub iniFileControl()
        Dim INI As String = Application.StartupPath & "\Muzik.ini"
        If System.IO.File.Exists(INI) Then
            ListControl()
        Else
            Dim FileOpection As New MedkaFixed.Fixed(mdlBaslangisAyarlari.YeniAc)
            FileOpection.iniYaz(INI, "Genel_Ayarlar", "Acilista_Otomatik_Basla", "")
            FileOpection.iniYaz(INI, "Genel_Ayarlar", "Guncelleme_Kontrolu", "")
            ' A Son_Liste of 0 still lets ListControl scan Program_0 to Program_99, because of its
            ' Math.Max.
            FileOpection.iniYaz(INI, "Genel_Ayarlar", "Son_Liste", 0)
            FileOpection.iniYaz(INI, "Genel_Ayarlar", "Son_Parca", 0)
            FrmMDI.TmrCal.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Scans Program_0 to Program_99, or up to Son_Liste once it has passed 99, and picks the
    ''' program for today. Sections with Sil = "1" or with no CalmaTipi are skipped. The scan never
    ''' stops early, so when several programs match, the highest-numbered one wins, whatever its
    ''' type.
    ''' </summary>
    Public Sub ListControl()
        ' Holds each section's Sil value; the value "1" makes the scan pass that section over.
        Dim ProgramNo As String = 0
        Dim CalmaTipi As String = ""
        Dim TimeList As New ArrayList
        Dim Dates As String
        ' Weekday name in the current culture's language, so the day names in CalmaZamani must be
        ' spelled the way the running system writes them.
        Bugün = Date.Now.ToString("dddd")
        ' Short date text in the current culture; Tarih entries are brought into the same form
        ' before they are compared.
        Dates = Date.Now.ToShortDateString
        Dim RanOut As Boolean = False
        Dim WillActive As String = ""
        Dim Index As Integer = 0
        ' Son_Liste raises the scan limit only when it is above 99; smaller values change nothing
        ' because of Math.Max.
        Dim SonListe As Integer = iniOkuMuzik("Genel_Ayarlar", "Son_Liste", MedkaFixed.Fixed.IniValueType.icInt)
        Do While Index <= Math.Max(99, SonListe)
            ' A section whose CalmaTipi is empty is passed over, so gaps in the Program_N
            ' numbering do not stop the scan.
            CalmaTipi = iniOkuMuzik("Program_" & Index, "CalmaTipi", MedkaFixed.Fixed.IniValueType.String)
            ProgramNo = iniOkuMuzik("Program_" & Index, "Sil", MedkaFixed.Fixed.IniValueType.String)
            If ProgramNo <> "1" Then
                RanOut = False
                If CalmaTipi <> "" Then
                    If CalmaTipi = "Gün" Then
                        ' CalmaZamani holds weekday names separated by dashes. Under an English
                        ' culture, "Monday-Wednesday" matches on either of those days.
                        TimeList.AddRange(System.Convert.ToString(iniOkuMuzik("Program_" & Index, "CalmaZamani", MedkaFixed.Fixed.IniValueType.String)).Split("-"c))
                        For Each PDay As Object In TimeList
                            If Bugün = CType(PDay, Object) Then
                                WillActive = "Program_" & Index
                                ProgramTipi = ProgramCalmaTipi.Gun
                                ' Exit For leaves only the day loop. The outer scan goes on, so a
                                ' later section can still replace this match.
                                Exit For
                            End If
                        Next
                        ' TimeList is reused for every section and must be cleared after each one;
                        ' otherwise the next section's entries would be checked together with
                        ' these.
                        TimeList.Clear()
                    ElseIf CalmaTipi = "Tarih" Then
                        ' Here each dash-separated entry is one date, parsed with
                        ' Convert.ToDateTime. An entry that is not a valid date in the current
                        ' culture throws and ends ListControl.
                        TimeList.AddRange(System.Convert.ToString(iniOkuMuzik("Program_" & Index, "CalmaZamani", MedkaFixed.Fixed.IniValueType.String)).Split("-"c))
                        For Each PDate As Object In TimeList
                            ' Both sides are reduced to ToShortDateString, so the time of day
                            ' plays no part in the match.
                            If Dates = System.Convert.ToDateTime(PDate).ToShortDateString Then
                                WillActive = "Program_" & Index
                                ProgramTipi = ProgramCalmaTipi.Tarih
                            End If
                        Next
                        TimeList.Clear()
                    ElseIf CalmaTipi = "Tarih Aralığı" Then
                        ' Only the first two entries are used, as the start and the end of the
                        ' range. With fewer than two entries, TimeList(1) throws.
                        TimeList.AddRange(System.Convert.ToString(iniOkuMuzik("Program_" & Index, "CalmaZamani", MedkaFixed.Fixed.IniValueType.String)).Split("-"c))
                        ' Going through ToShortDateString and back to Date drops the time part and
                        ' leaves midnight of that day.
                        Dim FirstDate As Date = System.Convert.ToDateTime(TimeList(0)).ToShortDateString
                        Dim LastDate As Date = System.Convert.ToDateTime(TimeList(1)).ToShortDateString
                        ' Both ends of the range are inclusive. A range from the 1st to the 15th
                        ' activates the program on the 1st, on the 15th and on every day between.
                        If Dates >= FirstDate And Dates <= LastDate Then
                            WillActive = "Program_" & Index
                            ProgramTipi = ProgramCalmaTipi.TarihAraligi
                        End If
                        TimeList.Clear()
                    End If
                End If
            Else
                RanOut = True
            End If
            Index += 1
        Loop
        ' Only the final value of WillActive reaches UpdateActiveList; each later match overwrites
        ' the earlier ones.
        If WillActive <> "" Then
            UpdateActiveList(WillActive)
        Else
            ' Name used when nothing matched. globalMuzik is still rebuilt from this name, while
            ' the four slot lists keep the entries of the previous program.
            ActiveMusicList = "Program Yok"
            globalMuzik = New ClsCalmaListesi(ActiveMusicList)
            ' RunPlayList compares the window title with this exact text to decide whether to skip
            ' slot matching. The two strings must stay identical.
            FrmMDI.Text = "Uzman Zil - Aktif Program Yok"
            ' Started on this path as well as in UpdateActiveList, so TmrCal runs whether or not a
            ' program was found.
            FrmMDI.TmrCal.Start()
        End If
    End Sub

    ''' <summary>
    ''' Activates the named program section. globalMuzik must be replaced first, because every Get
    ''' method reads from it. The four slot lists are then rebuilt, the played flags are cleared and
    ''' TmrCal is started.
    ''' </summary>
    Private Sub UpdateActiveList(ByVal NewActiveList As String)
        globalMuzik = New ClsCalmaListesi(NewActiveList)
        ActiveMusicList = NewActiveList
        ' Etiket comes from the program's ListelAyarlar_. The ": " after "Aktif Program" keeps
        ' this title different from the no-program title that RunPlayList checks for.
        FrmMDI.Text = "Uzman Zil - Aktif Program: " & globalMuzik.ListelAyarlar_.Etiket
        AnonsYayinlari.Clear()
        DersMuzikleri.Clear()
        DersSaatleri.Clear()
        DersZilleri.Clear()
        GetListAnonsYayinlari()
        GetListMuzikler()
        GetListSaatler()
        GetListZiller()
        ' Clearing the flags lets the newly loaded program fire slots whose flags were set under
        ' the previous program.
        TekrariEngelle()
        MüzikTipi()
        FrmMDI.TmrCal.Start()
    End Sub

    ''' <summary>
    ''' Values stored in ProgramTipi to record which CalmaTipi branch chose the program.
    ''' </summary>
    Enum ProgramCalmaTipi
        Gun = 1
        Tarih = 2
        TarihAraligi = 3
    End Enum

    ''' <summary>
    ''' Copies each slot's Anons_ into AnonsYayinlari in slot order. PlayAnonsYurut looks the file
    ''' up in Müzikler\Anonslar, and an empty value sends it straight to music.
    ''' </summary>
    Private Sub GetListAnonsYayinlari()
        AnonsYayinlari.Clear()
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_1.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_1.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_1.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_2.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_2.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_2.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_3.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_3.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_3.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_4.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_4.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_4.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_5.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_5.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_5.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_6.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_6.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_6.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_7.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_7.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_7.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_8.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_8.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_8.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_9.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_9.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_9.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_10.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_10.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_10.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_11.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_11.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_11.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_12.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_12.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_12.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_13.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_13.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_13.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_14.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_14.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_14.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_15.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_15.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Sabahci_.Ders_15.Cikis.Anons_)

        ' Oglenci_ entries start at index 45, right after Sabahci_ Ders_15.Cikis at index 44.
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_1.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_1.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_1.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_2.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_2.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_2.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_3.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_3.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_3.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_4.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_4.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_4.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_5.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_5.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_5.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_6.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_6.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_6.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_7.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_7.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_7.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_8.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_8.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_8.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_9.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_9.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_9.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_10.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_10.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_10.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_11.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_11.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_11.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_12.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_12.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_12.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_13.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_13.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_13.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_14.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_14.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_14.Cikis.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_15.Giris.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_15.Ogretmen.Anons_)
        AnonsYayinlari.Add(globalMuzik.Oglenci_.Ders_15.Cikis.Anons_)
    End Sub

    ''' <summary>
    ''' Copies each slot's MuzikAdi_. PlayTenefusMuzikleri uses this value as an ini section name,
    ''' whose ParcaSayisi and MuzikN keys list the tracks to choose from.
    ''' </summary>
    Private Sub GetListMuzikler()
        DersMuzikleri.Clear()
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_1.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_1.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_1.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_2.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_2.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_2.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_3.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_3.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_3.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_4.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_4.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_4.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_5.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_5.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_5.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_6.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_6.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_6.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_7.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_7.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_7.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_8.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_8.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_8.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_9.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_9.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_9.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_10.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_10.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_10.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_11.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_11.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_11.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_12.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_12.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_12.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_13.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_13.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_13.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_14.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_14.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_14.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_15.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_15.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Sabahci_.Ders_15.Cikis.MuzikAdi_)

        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_1.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_1.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_1.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_2.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_2.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_2.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_3.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_3.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_3.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_4.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_4.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_4.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_5.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_5.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_5.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_6.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_6.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_6.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_7.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_7.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_7.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_8.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_8.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_8.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_9.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_9.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_9.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_10.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_10.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_10.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_11.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_11.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_11.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_12.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_12.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_12.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_13.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_13.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_13.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_14.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_14.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_14.Cikis.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_15.Giris.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_15.Ogretmen.MuzikAdi_)
        DersMuzikleri.Add(globalMuzik.Oglenci_.Ders_15.Cikis.MuzikAdi_)
    End Sub

    ''' <summary>
    ''' Copies each slot's Saat. RunPlayList compares these with Zaman, so a slot fires only if its
    ''' Saat is written as zero-padded HH:mm, such as 08:05.
    ''' </summary>
    Public Sub GetListSaatler()
        DersSaatleri.Clear()
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_1.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_1.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_1.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_2.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_2.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_2.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_3.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_3.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_3.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_4.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_4.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_4.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_5.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_5.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_5.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_6.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_6.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_6.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_7.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_7.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_7.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_8.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_8.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_8.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_9.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_9.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_9.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_10.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_10.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_10.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_11.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_11.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_11.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_12.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_12.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_12.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_13.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_13.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_13.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_14.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_14.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_14.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_15.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_15.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Sabahci_.Ders_15.Cikis.Saat)

        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_1.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_1.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_1.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_2.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_2.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_2.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_3.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_3.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_3.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_4.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_4.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_4.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_5.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_5.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_5.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_6.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_6.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_6.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_7.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_7.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_7.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_8.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_8.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_8.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_9.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_9.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_9.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_10.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_10.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_10.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_11.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_11.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_11.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_12.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_12.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_12.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_13.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_13.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_13.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_14.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_14.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_14.Cikis.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_15.Giris.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_15.Ogretmen.Saat)
        DersSaatleri.Add(globalMuzik.Oglenci_.Ders_15.Cikis.Saat)
    End Sub

    ''' <summary>
    ''' Copies each slot's Zil. An empty Zil makes RunPlayList ignore that slot even when its Saat
    ''' matches.
    ''' </summary>
    Public Sub GetListZiller()
        DersZilleri.Clear()
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_1.Giris.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_1.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_1.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_2.Giris.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_2.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_2.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_3.Giris.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_3.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_3.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_4.Giris.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_4.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_4.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_5.Giris.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_5.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_5.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_6.Giris.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_6.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_6.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_7.Giris.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_7.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_7.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_8.Giris.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_8.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_8.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_9.Giris.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_9.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_9.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_10.Giris.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_10.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_10.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_11.Giris.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_11.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_11.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_12.Giris.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_12.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_12.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_13.Giris.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_13.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_13.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_14.Giris.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_14.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_14.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_15.Giris.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_15.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Sabahci_.Ders_15.Cikis.Zil)

        DersZilleri.Add(globalMuzik.Oglenci_.Ders_1.Giris.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_1.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_1.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_2.Giris.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_2.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_2.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_3.Giris.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_3.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_3.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_4.Giris.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_4.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_4.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_5.Giris.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_5.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_5.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_6.Giris.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_6.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_6.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_7.Giris.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_7.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_7.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_8.Giris.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_8.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_8.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_9.Giris.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_9.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_9.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_10.Giris.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_10.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_10.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_11.Giris.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_11.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_11.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_12.Giris.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_12.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_12.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_13.Giris.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_13.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_13.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_14.Giris.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_14.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_14.Cikis.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_15.Giris.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_15.Ogretmen.Zil)
        DersZilleri.Add(globalMuzik.Oglenci_.Ders_15.Cikis.Zil)
    End Sub

    ''' <summary>
    ''' Indexes 0-89 line up with the slot lists, so every slot of the new program becomes able to
    ''' fire again.
    ''' </summary>
    Private Sub TekrariEngelle()
        For Muzikler = 0 To 89
            MuzikCaliyormu(Muzikler) = False
        Next
    End Sub

    ''' <summary>
    ''' Runs the loop for Tipi = 0, 3, ..., 213, which is 72 passes, and adds one value per pass to
    ''' each of Giris, Ogretmen and Cikis. Nothing empties these lists first, so each call adds
    ''' another 72 values to each one.
    ''' </summary>
    Public Sub MüzikTipi()
        For Tipi As Integer = 0 To 215 Step 3
            Giris.Add(Tipi)
            Ogretmen.Add(Tipi + 1)
            Cikis.Add(Tipi + 2)
        Next
    End Sub

    ''' <summary>
    ''' Values for TenSleepNumarasi. TenSecondSleep plays something for DersZili and Tenefus; for
    ''' Anons it only stops the timer.
    ''' </summary>
    Enum TenSleepSecond
        DersZili = 1
        Anons = 2
        Tenefus = 3
    End Enum

    ''' <summary>
    ''' On each call, checks all 90 slots against the current minute. A matching slot starts its Zil
    ''' chain, while the first pass at 00:00 reloads the schedule instead. The time is read again on
    ''' every pass, so one call that runs across a minute boundary can see two different minutes.
    ''' </summary>
    Public Sub RunPlayList()
        Dim Saat As String
        Dim Dakika As String

        ' MzkForDnguNo here is the public module field, not a new local. Other code sees it change
        ' while the loop runs, and it holds 90 once the loop finishes.
        For MzkForDnguNo = 0 To 89
            Saat = Date.Now.Hour.ToString
            Dakika = Date.Now.Minute.ToString
            ' Saat is text compared with numbers, so VB converts it to a number. Hour 7 gives "7",
            ' which becomes "07"; with minute 5 this makes Zaman "07:05".
            If Saat >= 0 And Saat <= 9 Then Saat = "0" & Saat
            If Dakika >= 0 And Dakika <= 9 Then Dakika = "0" & Dakika
            Zaman = Saat & ":" & Dakika
            ' At any minute other than 00:00, the guard is re-armed and the slots are checked.
            ' 00:00 is used only for the reload, so a slot whose Saat is 00:00 never fires.
            If Zaman <> "00:00" Then

                GuncellemeCalistimi = 0


                ' With no program, the title holds the no-program text set in ListControl and the
                ' slot lists may be empty, so indexing into them is skipped.
                If FrmMDI.Text <> "Uzman Zil - Aktif Program Yok" Then

                    Dim StartP As Boolean
                    ' All four conditions must hold. For example, slot 3 with Saat 08:40, a
                    ' non-empty Zil and a false flag fires once when Zaman is 08:40, and its flag
                    ' then blocks it on every later call. If several slots share one Saat, each is
                    ' flagged, but Indexx keeps the last one.
                    StartP = DersSaatleri(MzkForDnguNo) = Zaman And DersSaatleri(MzkForDnguNo) <> "" And DersZilleri(MzkForDnguNo) <> "" And Not MuzikCaliyormu(MzkForDnguNo)

                    If StartP Then
                        MuzikCaliyormu(MzkForDnguNo) = True
                        ' Stops whatever is playing before the Zil is queued.
                        MuzikDurdur()
                        ' Prepares PlayAnonsYurut so that its next call plays this slot's Anons
                        ' before moving on to music.
                        CalanMuzikNo = CalanMuzik.AnonsuCalacak
                        Indexx = MzkForDnguNo
                        TenSleepNumarasi = TenSleepSecond.DersZili
                        ' The Zil is not played here; TenSecondSleep plays it, using
                        ' TenSleepNumarasi and Indexx set just above.
                        FrmMDI.TmrTenSecondSleep.Start()
                    End If

                End If

            Else

                ' The reload runs once at midnight. The first pass at 00:00 sets the guard, and
                ' later passes and calls during that minute skip the reload until a non-midnight
                ' minute resets it.
                If GuncellemeCalistimi = 0 Then
                    GuncellemeCalistimi = 1
                    FrmMDI.TmrCal.Stop()
                    ' iniFileControl runs ListControl again, which starts TmrCal on both of its
                    ' outcomes. If Muzik.ini is missing, TmrCal stays stopped.
                    iniFileControl()
                    FrmMDI.AktifListeyiGoster()
                    MuzikDurdur()
                End If

            End If
        Next
    End Sub

    ''' <summary>
    ''' Carries out the action that RunPlayList queued in TenSleepNumarasi, then stops
    ''' TmrTenSecondSleep. TenSleepNumarasi is not reset, so a later call would repeat the same
    ''' action for the same Indexx.
    ''' </summary>
    Public Sub TenSecondSleep()
        If TenSleepNumarasi = 0 Then
            'sleep zaten açık değil
        Else
            If TenSleepNumarasi = TenSleepSecond.DersZili Then
                ' Zil files are looked up in Müzikler\Müzikler under the startup folder, using the
                ' slot that RunPlayList stored in Indexx.
                MuzikCal(Application.StartupPath & "\Müzikler\Müzikler\" & DersZilleri(Indexx), 0, False)
            ElseIf TenSleepNumarasi = TenSleepSecond.Tenefus Then
                PlayTenefusMuzikleri()
            End If
            ' The timer is stopped after either action, and also for Anons, which plays nothing
            ' here.
            FrmMDI.TmrTenSecondSleep.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Current time as zero-padded HH:mm text, rebuilt on each RunPlayList pass.
    ''' </summary>
    Dim Zaman As String
    ''' <summary>
    ''' Today's weekday name, set by ListControl.
    ''' </summary>
    Dim Bugün As String
    Public MzkForDnguNo As Integer
    ''' <summary>
    ''' State read by PlayAnonsYurut, holding a CalanMuzik value.
    ''' </summary>
    Public CalanMuzikNo As Integer
    ''' <summary>
    ''' Created anew on each PlayTenefusMuzikleri call, just before a track index is picked.
    ''' </summary>
    Dim RastgeleMuzikNo As Random

    ''' <summary>
    ''' States of the per-slot chain. RunPlayList sets AnonsuCalacak, and PlayAnonsYurut moves it to
    ''' TenefusMuziginiCalacak after an Anons and to ZilCalacak when music starts.
    ''' </summary>
    Public Enum CalanMuzik
        ZilCalacak = 0
        AnonsuCalacak = 1
        TenefusMuziginiCalacak = 2
    End Enum

    ''' <summary>
    ''' Moves the chain for slot Indexx one step per call. Call 1, with state AnonsuCalacak and a
    ''' non-empty Anons, plays the Anons and sets TenefusMuziginiCalacak. Call 2 plays a random
    ''' track and sets ZilCalacak, and every later call plays another random track until RunPlayList
    ''' sets AnonsuCalacak again. With an empty Anons, the first call goes straight to music.
    ''' </summary>
    Public Sub PlayAnonsYurut()
        ' With no schedule loaded (no program today, or no Muzik.ini yet) there is no slot to go
        ' on with after a track ends.
        If AnonsYayinlari.Count = 0 Then Exit Sub
        If CalanMuzikNo = CalanMuzik.AnonsuCalacak And AnonsYayinlari(Indexx) <> "" Then
            ' Anons files come from Müzikler\Anonslar under the startup folder.
            MuzikCal(Application.StartupPath & "\Müzikler\Anonslar\" & AnonsYayinlari(Indexx), 0, False)
            CalanMuzikNo = CalanMuzik.TenefusMuziginiCalacak
        Else
            MuzikIndex = 0
            CalanMuzikNo = CalanMuzik.ZilCalacak
            PlayTenefusMuzikleri()
        End If
    End Sub

    Public MuzikBitti As Boolean
    ''' <summary>
    ''' Value read from the MuzikN key chosen in PlayTenefusMuzikleri.
    ''' </summary>
    Dim MuzikAdi As String

    ''' <summary>
    ''' DersSesSeviyesi and TenefusSesSeviyesi are copied from globalMuzik.ListelAyarlar_ on each
    ''' PlayTenefusMuzikleri call.
    ''' </summary>
    Dim DersSesSeviyesi As Double
    Dim TenefusSesSeviyesi As Double
    ''' <summary>
    ''' True when Indexx is an Ogretmen slot, as decided in PlayTenefusMuzikleri.
    ''' </summary>
    Dim DersSesiAyarla As Boolean

    ''' <summary>
    ''' Plays one random track from the ini section named by the slot's DersMuzikleri entry, at a
    ''' volume that depends on the slot's position within its Ders. Nothing plays when the slot's
    ''' Saat is empty or the chosen MuzikN key is empty.
    ''' </summary>
    Public Sub PlayTenefusMuzikleri()
        If DersSaatleri(Indexx) <> "" Then
            RastgeleMuzikNo = New Random
            ' Random.Next excludes its upper bound. With ParcaSayisi 5, MuzikNo is 0-4, so keys
            ' Muzik0 to Muzik4 are used. ParcaSayisi 0 gives 0, and a negative value throws
            ' ArgumentOutOfRangeException.
            Dim MuzikNo As Integer = RastgeleMuzikNo.Next(0, System.Convert.ToInt32(iniOkuMuzik(CStr(DersMuzikleri(Indexx)), "ParcaSayisi", MedkaFixed.Fixed.IniValueType.Integer)))
            ' The stored value is passed to MuzikCal exactly as read, with no folder prefix,
            ' unlike the Zil and Anons paths.
            MuzikAdi = CStr(iniOkuMuzik(CStr(DersMuzikleri(Indexx)), "Muzik" & MuzikNo, MedkaFixed.Fixed.IniValueType.String))

            ' Both levels are read from the active program on every call, so a newly loaded
            ' program's levels apply from the next track.
            DersSesSeviyesi = globalMuzik.ListelAyarlar_.DersSesSeviyesi
            TenefusSesSeviyesi = globalMuzik.ListelAyarlar_.TenefusSesSeviyesi

            If MuzikAdi <> "" Then

                ' Steps through 1, 4, 7, ..., 88, which are exactly the Ogretmen slots (index mod
                ' 3 = 1) of both Sabahci_ and Oglenci_. For example, Indexx 46 (Oglenci_ Ders_1
                ' Ogretmen) sets DersSesiAyarla to True, while 45 and 47 leave it False.
                Dim DersIndexxx As Integer = 1
                Do While DersIndexxx <= 89
                    If Indexx = DersIndexxx Then
                        DersSesiAyarla = True
                        Exit Do
                    Else
                        DersSesiAyarla = False
                    End If
                    DersIndexxx += 3
                Loop

                ' Ogretmen slots use DersSesSeviyesi and all other slots use TenefusSesSeviyesi.
                ' In both cases the volume is set right after playback starts.
                If DersSesiAyarla Then
                    MuzikCal(MuzikAdi, 0, False)
                    SesAyarla(ClsFix.ToDouble(DersSesSeviyesi))
                Else
                    MuzikCal(MuzikAdi, 0, False)
                    SesAyarla(ClsFix.ToDouble(TenefusSesSeviyesi))
                End If
            End If
        End If
    End Sub

End Module
