' The main window of a bell and sound player. It has six navigation buttons, sound playback, a
' content panel and a tray icon. Each button click stores its id in AktifNavId and repaints all
' six buttons through NavigationIslemleri, and the hover and leave helpers read AktifNavId so they
' never touch the selected button's border. Three Boolean flags track which sound button last
' started playback, so a second click on the same button stops it. The settings, about and
' active-list screens are child forms placed one at a time into PnlIcerik. TamamenSonlandir and
' ikincicikis work with FormClosing to decide whether closing hides the window to the tray or
' really ends the program.
Option Explicit On
Public Class FrmMDI
    Dim clsAraclar As New clsGlobal
    ''' <summary>
    ''' Built with mdlBaslangisAyarlari.YeniAc. This form uses it only to get the update package
    ''' path and to color the window in loads.
    ''' </summary>
    Dim ClsFix As New MedkaFixed.Fixed(mdlBaslangisAyarlari.YeniAc)

#Region "Değişkenler"

    Dim AcikForm As New Form    'Einige hilfsdeklarationen

    'Zamanlar
    Dim MenuAcikSure As Integer = 2

    ''' <summary>
    ''' Values are compared with the Byte field AktifNavId. That field starts at 3 (Ayarlar), which
    ''' matches Load highlighting the fourth button pair. Note the order differs from
    ''' NavigationIslemleri, where the fifth pair is Hakkinda and the sixth is Yardim.
    ''' </summary>
    Public Enum AktifNavigation
        ManuelZilCal = 0
        IstiklalMarsi = 1
        SaygiDurusu = 2
        Ayarlar = 3
        Yardım = 4
        Hakkinda = 5
    End Enum

    ''' <summary>
    ''' Each flag is True while playback started by its own button is considered running. Each sound
    ''' click handler clears the other two flags, so a later click on one of those buttons starts
    ''' playback rather than entering its stop branch.
    ''' </summary>
    Dim ManuelZil As Boolean = False
    Dim IstiklalMarsi As Boolean = False
    Dim SaygiDurusu As Boolean = False

    Dim Btn1 As Boolean = False
    Dim btn2 As Boolean = False
    Dim btn3 As Boolean = False
    Dim btn4 As Boolean = False
    Dim btn5 As Boolean = False
    Dim btn6 As Boolean = False


    'Bazı Değişkenler
    Dim AktifNavId As Byte = 3
    Dim HakkindaTiklama As Boolean = False
    ''' <summary>
    ''' Set only after the user confirms exit. It lets the FormClosing raised during
    ''' Application.Exit finish instead of hiding the form again.
    ''' </summary>
    Dim ikincicikis As Boolean = False
    ''' <summary>
    ''' Set by the tray exit menu just before Close. It tells FormClosing to ask for confirmation
    ''' instead of hiding to the tray.
    ''' </summary>
    Public TamamenSonlandir As Boolean = False
#End Region

#Region "Navigation & Form Kodlar"

    ''' <summary>
    ''' Hover helpers give a Silver border to any button that is not the active one. The active
    ''' button already has a Silver border from NavigationIslemleri, and the matching Leave helpers
    ''' skip it too, so its border stays fixed while the mouse moves.
    ''' </summary>
    Private Sub NavigationUygulaManuelHover()
        If Not AktifNavId = AktifNavigation.ManuelZilCal Then
            BtnManuelZilCal.OuterBorderColor = Color.Silver

        End If
    End Sub
    Private Sub IstiklalMarsiHover()

        If Not AktifNavId = AktifNavigation.IstiklalMarsi Then
            BtnIstiklalMarsi.OuterBorderColor = Color.Silver

        End If
    End Sub

    Private Sub SaygiDurusuHover()

        If Not AktifNavId = AktifNavigation.SaygiDurusu Then
            BtnSaygiDurusu.OuterBorderColor = Color.Silver

        End If
    End Sub

    Private Sub AyarlarHover()

        If Not AktifNavId = AktifNavigation.Ayarlar Then
            BtnAyarlar.OuterBorderColor = Color.Silver

        End If
    End Sub
    Private Sub YardimHover()

        If Not AktifNavId = AktifNavigation.Yardım Then
            BtnYardim.OuterBorderColor = Color.Silver

        End If
    End Sub

    Private Sub HakkindaHover()

        If Not AktifNavId = AktifNavigation.Hakkinda Then
            BtnHakkinda.OuterBorderColor = Color.Silver

        End If
    End Sub

#End Region

#Region "Navigation  Manuel"
    ''' <summary>
    ''' Leave helpers return a non-active button's border to DimGray, the inactive color every click
    ''' handler passes to NavigationIslemleri.
    ''' </summary>
    Private Sub NavigationUygulaManuelLeave()
        If Not AktifNavId = AktifNavigation.ManuelZilCal Then
            BtnManuelZilCal.OuterBorderColor = Color.DimGray

        End If
    End Sub
    Private Sub IstiklalMarsiLeave()
        If Not AktifNavId = AktifNavigation.IstiklalMarsi Then
            BtnIstiklalMarsi.OuterBorderColor = Color.DimGray

        End If
    End Sub
    Private Sub SaygiDurusuLeave()

        If Not AktifNavId = AktifNavigation.SaygiDurusu Then
            BtnSaygiDurusu.OuterBorderColor = Color.DimGray

        End If
    End Sub
    Private Sub AyarlarLeave()
        If Not AktifNavId = AktifNavigation.Ayarlar Then
            BtnAyarlar.OuterBorderColor = Color.DimGray

        End If
    End Sub
    Private Sub YardimLeave()
        If Not AktifNavId = AktifNavigation.Yardım Then
            BtnYardim.OuterBorderColor = Color.DimGray

        End If
    End Sub

    Private Sub HakkindaLeave()

        If Not AktifNavId = AktifNavigation.Hakkinda Then
            BtnHakkinda.OuterBorderColor = Color.DimGray

        End If
    End Sub

#End Region

#Region "Sistem Tepsisi"

    Private Sub tlspbtnGizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Hides the window but leaves ShowInTaskbar unchanged, unlike the tray menu's hide item.
        Visible = False
    End Sub

    Private Sub tlspBtnCikis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CikisSor = True
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Güncelleme işlemini başlatır ve uygun dosyayı indirir. (sunucudaki versyon dosyasına göre)
    ''' </summary>
    ''' <remarks>Modül taraflı çalışır.</remarks>
    Private Sub tlspBtnGuncelle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Nothing happens unless the user answers Yes. Then the path returned by
        ' ClsFix.GuncellemeKur for GuncellemeSunucusu is started as a process. Any exception goes
        ' to HataKayit with this form's Name instead of escaping the handler.
        If MsgBox("Güncellemeyi Başlatmak İstediğinizden Eminmisiniz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Soru") = MsgBoxResult.Yes Then

            ' Processes pending window messages so the closed dialog area can repaint before the
            ' update call runs.
            Application.DoEvents()
            Try
                Process.Start(ClsFix.GuncellemeKur(GuncellemeSunucusu))
            Catch ex As Exception
                HataKayit(ex, Name, False, True)
            End Try
        End If
    End Sub

#End Region

#Region "Metotlar & Oyunlar & Programlar & Üçüncü Şahıs Kodlar"

    ''' <summary>
    ''' Called first from Load. It checks the folders through KlasorleriKontrolEt, then has ClsFix
    ''' apply this form's BackColor to the window.
    ''' </summary>
    Public Sub loads()
        Application.DoEvents()
        KlasorleriKontrolEt()

        ClsFix.MDIRenk(Me, Me.BackColor)

    End Sub

    ''' <summary>
    ''' Takes a back color and a border color for each of the six buttons, in this order: manual
    ''' bell, anthem, moment of silence, settings, about, help. Each caller passes FromArgb(64, 64,
    ''' 64) with Silver for the selected button and DimGray with DimGray for the rest. For example,
    ''' BtnHakkinda_Click puts the active pair fifth.
    ''' </summary>
    Public Sub NavigationIslemleri(ByVal Btn1 As System.Drawing.Color, ByVal Btn1Cizgi As System.Drawing.Color,
                                ByVal Btn2 As System.Drawing.Color, ByVal Btn2Cizgi As System.Drawing.Color,
                                ByVal Btn3 As System.Drawing.Color, ByVal Btn3Cizgi As System.Drawing.Color,
                                ByVal Btn4 As System.Drawing.Color, ByVal Btn4Cizgi As System.Drawing.Color,
                                ByVal Btn5 As System.Drawing.Color, ByVal Btn5Cizgi As System.Drawing.Color,
                                ByVal Btn6 As System.Drawing.Color, ByVal Btn6Cizgi As System.Drawing.Color)
        BtnManuelZilCal.BackColor = Btn1
        BtnManuelZilCal.OuterBorderColor = Btn1Cizgi

        BtnIstiklalMarsi.BackColor = Btn2
        BtnIstiklalMarsi.OuterBorderColor = Btn2Cizgi

        BtnSaygiDurusu.BackColor = Btn3
        BtnSaygiDurusu.OuterBorderColor = Btn3Cizgi

        BtnAyarlar.BackColor = Btn4
        BtnAyarlar.OuterBorderColor = Btn4Cizgi

        BtnHakkinda.BackColor = Btn5
        BtnHakkinda.OuterBorderColor = Btn5Cizgi

        BtnYardim.BackColor = Btn6
        BtnYardim.OuterBorderColor = Btn6Cizgi


    End Sub

    Public Sub LinkDordetraSes()
        Process.Start("http://www.school-bell.example")
    End Sub

    Public Sub LinkDordetraSes2()
        Process.Start("http://www.audio-service.example")
    End Sub

    ''' <summary>
    ''' Sets each of the three sound buttons' Enabled state independently from its own argument.
    ''' </summary>
    Private Sub AktifHariciButunlariSakla(ByVal manuel As Boolean,
                                          ByVal istiklalmarsi As Boolean, ByVal saygidurusu As Boolean)

        BtnManuelZilCal.Enabled = manuel
        BtnIstiklalMarsi.Enabled = istiklalmarsi
        BtnSaygiDurusu.Enabled = saygidurusu

    End Sub

    ''' <summary>
    ''' Creates a new FrmAktifListe on every call. TopLevel is set to False so the form can be added
    ''' as a child control. The panel is cleared so only this view shows. The settings button label
    ''' goes back to "Ayarlar", so the next settings click opens the settings screen again.
    ''' </summary>
    Public Sub AktifListeyiGoster()
        Dim aktifListe As New FrmAktifListe
        aktifListe.Dock = DockStyle.Fill
        aktifListe.TopLevel = False

        PnlIcerik.Controls.Clear()
        PnlIcerik.Controls.Add(aktifListe)
        aktifListe.Visible = True
        BtnAyarlar.Text = "Ayarlar"
    End Sub

    ''' <summary>
    ''' Places a new FrmCalmaListesi in the panel the same way. BtnAyarlar_Click changes the button
    ''' label afterwards.
    ''' </summary>
    Public Sub Ziller()
        Dim Programlar As New FrmCalmaListesi
        Programlar.Dock = DockStyle.Fill
        Programlar.TopLevel = False

        PnlIcerik.Controls.Clear()
        PnlIcerik.Controls.Add(Programlar)
        Programlar.Visible = True
    End Sub

    ''' <summary>
    ''' Places a new frmHakkinda in the content panel the same way as the other views.
    ''' </summary>
    Public Sub Hakkinda()
        Dim OkulInfo As New JalreRix.frmHakkinda
        OkulInfo.Dock = DockStyle.Fill
        OkulInfo.TopLevel = False
        PnlIcerik.Controls.Clear()
        PnlIcerik.Controls.Add(OkulInfo)
        OkulInfo.Visible = True
    End Sub


    ''' <summary>
    ''' Durum drives five buttons and Ozel drives only the settings button, so settings can stay
    ''' usable while the others are disabled.
    ''' </summary>
    Public Sub GosterGizle(ByVal Durum As Boolean, ByVal Ozel As Boolean)
        BtnManuelZilCal.Enabled = Durum
        BtnIstiklalMarsi.Enabled = Durum
        BtnSaygiDurusu.Enabled = Durum
        BtnAyarlar.Enabled = Ozel
        BtnHakkinda.Enabled = Durum
        BtnYardim.Enabled = Durum


    End Sub

    Private Sub BtnManuelZilCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnManuelZilCal.Click

        ' Set before repainting so the hover and leave helpers stop changing this button's border.
        AktifNavId = AktifNavigation.ManuelZilCal

        IstiklalMarsi = False
        SaygiDurusu = False

        NavigationIslemleri(Color.FromArgb(64, 64, 64), Color.Silver,
                            Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray)

        ' If MuzikCaliyorMu is False, playback has ended, so the bell flag is cleared before the
        ' toggle below runs. Trace: ManuelZil is True but the sound has finished, so it is reset
        ' to False, the Else branch plays the bell again, and ManuelZil becomes True. Without this
        ' check, that click would only stop silence.
        If MuzikCaliyorMu = False Then
            MuzikDurdur()

            KalanZaman.Text = ""

            BtnManuelZilCal.Font = New Font("Tahoma", 8.25)
            ManuelZil = False
            ManuelZil = False
        End If

        If ManuelZil = True Then
            MuzikDurdur()
            BtnManuelZilCal.Font = New Font("Tahoma", 8.25)
            ManuelZil = False
        Else

            ' The window title is the only thing checked here. When it reads "Uzman Zil - Aktif
            ' Program Yok", the bell is not played and the user is told there is no program today.
            If Me.Text <> "Uzman Zil - Aktif Program Yok" Then

                ' The manual bell always plays the file named by
                ' CalmaListesi.Sabahci_.Ders_1.Cikis.Zil, taken from the Müzikler\Müzikler folder
                ' under the startup path.
                MuzikCal(Application.StartupPath & "\Müzikler\Müzikler\" & CalmaListesi.Sabahci_.Ders_1.Cikis.Zil, 0, False)
                ManuelZil = True
            Else
                MuzikDurdur()
                MessageBox.Show("Bugün Aktif Program Yok", "Bilgi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    Private Sub BtnIstiklalMarsi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnIstiklalMarsi.Click
        AktifNavId = AktifNavigation.IstiklalMarsi

        ManuelZil = False
        SaygiDurusu = False

        NavigationIslemleri(Color.DimGray, Color.DimGray,
                            Color.FromArgb(64, 64, 64), Color.Silver,
                            Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray)

        ' Toggle: the first click plays the anthem file and sets the flag, and the next click
        ' stops playback and restores the button font.
        If IstiklalMarsi = True Then
            MuzikDurdur()
            BtnIstiklalMarsi.Font = New Font("Tahoma", 8.25)
            IstiklalMarsi = False
        Else

            MuzikCal(Application.StartupPath & "\Müzikler\Marşlar\İstiklal Marşı.mp3", 0, False)
            IstiklalMarsi = True
        End If

    End Sub

    Private Sub BtnSaygiDurusu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaygiDurusu.Click
        AktifNavId = AktifNavigation.SaygiDurusu

        ManuelZil = False
        IstiklalMarsi = False

        NavigationIslemleri(Color.DimGray, Color.DimGray,
                           Color.DimGray, Color.DimGray,
                            Color.FromArgb(64, 64, 64), Color.Silver,
                            Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray)

        ' Toggle like the anthem button. The stop branch also clears KalanZaman, the label Load
        ' aliased to Label1.
        If SaygiDurusu = True Then
            MuzikDurdur()

            KalanZaman.Text = ""

            BtnSaygiDurusu.Font = New Font("Tahoma", 8.25)

            SaygiDurusu = False

        Else
            MuzikCal(Application.StartupPath & "\Müzikler\Saygı Duruşu\Saygı Duruşu.mp3", 0, False)

            SaygiDurusu = True
        End If
    End Sub

    Private Sub BtnAyarlar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAyarlar.Click
        AktifNavId = AktifNavigation.Ayarlar

        NavigationIslemleri(Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray,
                            Color.FromArgb(64, 64, 64), Color.Silver,
                            Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray)
        ' The button label acts as the state. "Ayarlar" opens FrmCalmaListesi and relabels the
        ' button "Ana Menü". "Ana Menü" returns to the active list, which relabels the button
        ' "Ayarlar", and re-enables all six buttons through GosterGizle(True, True).
        If BtnAyarlar.Text = "Ayarlar" Then


            Ziller()

            BtnAyarlar.Text = "Ana Menü"


            BtnManuelZilCal.Font = New Font("Tahoma", 8.25)
        ElseIf BtnAyarlar.Text = "Ana Menü" Then

            AktifListeyiGoster()
            BtnManuelZilCal.Font = New Font("Tahoma", 8.25)
            GosterGizle(True, True)


        End If

    End Sub

    Private Sub PCAcilisindaCalis()
        ' Writes the current executable path under the machine-wide Run key so Windows starts the
        ' program at logon. It runs on every Load, so the stored path follows the executable's
        ' current location.
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Run",
                                            "Dordetra Zil", Application.ExecutablePath)
    End Sub

    Private Sub FrmMDI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' KalanZaman is pointed at Label1 first, so any later code that writes KalanZaman updates
        ' this label.
        KalanZaman = Label1

        ' Order matters here: folder check and window coloring, startup registration, ini
        ' handling, the first content view, then the clock timer. The last step highlights the
        ' fourth pair to match AktifNavId's initial value of 3.
        loads()

        PCAcilisindaCalis()

        iniFileControl()

        AktifListeyiGoster()

        TmrSistemSaati.Start()

        NavigationIslemleri(Color.DimGray, Color.DimGray, Color.DimGray, Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.FromArgb(64, 64, 64), Color.Silver, Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray)

    End Sub

    Private Sub TxtGlobalCalmaZamani_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TmrCal_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrCal.Tick

        ' Each TmrCal tick hands control to RunPlayList.
        RunPlayList()

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click, Label7.Click
        LinkDordetraSes2()
    End Sub

#End Region

    ''' <summary>
    ''' Three cases. A plain close, with both flags False, is cancelled and the window hides to the
    ''' tray. A close from the tray exit menu (TamamenSonlandir True) asks first. On Yes, the flags
    ''' switch and Application.Exit runs, and any FormClosing that follows passes because
    ''' ikincicikis is True. On No, the close is cancelled and TamamenSonlandir stays True, so the
    ''' next close asks again.
    ''' </summary>
    Private Sub FrmMDI_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If TamamenSonlandir Then
            If MessageBox.Show("Programı Sonlandırmak İstiyormusunuz ?", "Çıkış", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                e.Cancel = False
                TamamenSonlandir = False
                ikincicikis = True
                Application.Exit()
            Else
                e.Cancel = True
            End If
        Else
            If ikincicikis = True Then
                e.Cancel = False
            Else
                e.Cancel = True
                Me.ShowInTaskbar = False
                Me.Hide()
            End If
        End If
    End Sub

#Region "Sistem Tepsi"

    ''' <summary>
    ''' Brings the window back from the tray, puts it back in the taskbar and raises it above other
    ''' windows.
    ''' </summary>
    Private Sub ntfMain_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ntfMain.MouseDoubleClick
        Me.Show()
        ShowInTaskbar = True

        Me.BringToFront()
    End Sub

    Private Sub GösterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GösterToolStripMenuItem.Click
        Me.Show()

        ShowInTaskbar = True

    End Sub

    Private Sub ÇıkışToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÇıkışToolStripMenuItem.Click

        ' Must be set before Close so FormClosing asks for confirmation instead of hiding.
        TamamenSonlandir = True
        Me.Close()
    End Sub

    Private Sub GizleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GizleToolStripMenuItem.Click
        ' Hides the window and removes it from the taskbar. The tray icon stays available to bring
        ' it back.
        ShowInTaskbar = False
        Me.Hide()
    End Sub

#End Region

    Private Sub BtnHakkinda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHakkinda.Click

        ' Stops playback if any sound flag is set. The unconditional MuzikDurdur below stops it
        ' again in every case.
        If ManuelZil = True Or SaygiDurusu = True Or IstiklalMarsi = True Then
            MuzikDurdur()
        End If

        AktifNavId = AktifNavigation.Hakkinda

        MuzikDurdur()

        NavigationIslemleri(Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray,
                            Color.DimGray, Color.DimGray,
                            Color.FromArgb(64, 64, 64), Color.Silver,
                            Color.DimGray, Color.DimGray)

        ' The label acts as the state. "Hakkında" opens the about view and relabels the button
        ' "Ana Menü". Any other label returns to the active list and restores "Hakkında".
        If BtnHakkinda.Text = "Hakkında" Then
            Hakkinda()
            BtnHakkinda.Text = "Ana Menü"
        Else
            AktifListeyiGoster()
            BtnHakkinda.Text = "Hakkında"
        End If

    End Sub

    Private Sub Label28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.Click
        LinkDordetraSes()
    End Sub

    Private Sub ImgLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgLogo.Click
        LinkDordetraSes()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        LinkDordetraSes2()
    End Sub

    ''' <summary>
    ''' The help button only repaints the navigation with the sixth pair active and opens the link.
    ''' The content panel is left as it was.
    ''' </summary>
    Private Sub MrtButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnYardim.Click
        AktifNavId = AktifNavigation.Yardım

        NavigationIslemleri(Color.DimGray, Color.DimGray,
                           Color.DimGray, Color.DimGray,
                           Color.DimGray, Color.DimGray,
                           Color.DimGray, Color.DimGray,
                           Color.DimGray, Color.DimGray,
                           Color.FromArgb(64, 64, 64), Color.Silver)

        LinkDordetraSes()

    End Sub

    Private Sub BtnManuelZilCal_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnManuelZilCal.MouseEnter
        NavigationUygulaManuelHover()
    End Sub


    Private Sub BtnIstiklalMarsi_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnIstiklalMarsi.MouseEnter
        IstiklalMarsiHover()
    End Sub

    Private Sub BtnSaygiDurusu_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaygiDurusu.MouseEnter
        SaygiDurusuHover()
    End Sub

    Private Sub BtnAyarlar_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAyarlar.MouseEnter
        AyarlarHover()
    End Sub

    Private Sub BtnYardim_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnYardim.MouseEnter
        YardimHover()
    End Sub


    Private Sub BtnHakkinda_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHakkinda.MouseEnter
        HakkindaHover()
    End Sub

    Private Sub BtnManuelZilCal_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnManuelZilCal.MouseLeave
        NavigationUygulaManuelLeave()
    End Sub

    Private Sub BtnIstiklalMarsi_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnIstiklalMarsi.MouseLeave
        IstiklalMarsiLeave()
    End Sub

    Private Sub BtnSaygiDurusu_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaygiDurusu.MouseLeave
        SaygiDurusuLeave()
    End Sub

    Private Sub BtnAyarlar_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAyarlar.MouseLeave
        AyarlarLeave()
    End Sub

    Private Sub BtnYardim_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnYardim.MouseLeave
        YardimLeave()
    End Sub

    Private Sub BtnHakkinda_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHakkinda.MouseLeave
        HakkindaLeave()
    End Sub

    Private Sub TmrSistemSaati_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrSistemSaati.Tick
        ' Shows the long time and the day name, both formatted by the current culture. It is
        ' refreshed on each TmrSistemSaati tick, which Load starts.
        LblSaat.Text = DateTime.Now.ToLongTimeString & "    " & DateTime.Now.ToString("dddd")
    End Sub

    Private Sub Label5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        ' The link labels are underlined while hovered and set back to regular on leave, so they
        ' read as clickable links.
        Label5.Font = New Font("Tahoma", 8.25, FontStyle.Underline, GraphicsUnit.Point, CType(162, Byte))
    End Sub

    Private Sub Label5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        Label5.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(162, Byte))
    End Sub

    Private Sub Label28_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.MouseEnter
        Label28.Font = New Font("Tahoma", 8.25, FontStyle.Underline, GraphicsUnit.Point, CType(162, Byte))
    End Sub

    Private Sub Label28_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.MouseLeave
        Label28.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(162, Byte))
    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.Font = New Font("Tahoma", 8.25, FontStyle.Underline, GraphicsUnit.Point, CType(162, Byte))

    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(162, Byte))
    End Sub

    Private Sub Label6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter
        Label6.Font = New Font("Tahoma", 8.25, FontStyle.Underline, GraphicsUnit.Point, CType(162, Byte))
    End Sub

    Private Sub Label6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave
        Label6.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(162, Byte))
    End Sub

    Private Sub CmsBilgi_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CmsBilgi.MouseDoubleClick
        Me.Show()
    End Sub

    Private Sub TmrTenSecondSleep_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrTenSecondSleep.Tick
        ' Each TmrTenSecondSleep tick calls TenSecondSleep.
        TenSecondSleep()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
