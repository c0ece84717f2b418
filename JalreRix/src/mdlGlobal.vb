' Holds application-wide state and helpers: folder and ini paths under the start-up folder, the
' shared Muzik player with the trackbars and labels it drives, ini access, error logging and small
' form helpers. MuzikCal wires the player's Posizyon event to TrackBarAyarla, which moves
' AnaTrackBar and the time labels on each tick. Dragging AnaTrackBar seeks the player only while
' its mouse button is down, and AnaSesTrackBar feeds the volume. Module fields initialize in
' textual order, so ver must precede UpdateVersiyon.
#Region " Includes "
Imports System.Management
Imports MedkaFixed
#End Region

Public Module mdlGlobal
    Public iniDosyasi As String = Application.StartupPath & "\JalreRix.ini"
    Public GuncellemeSunucusu As String = "http://updates.example/Guncelleme/Zil"
    Dim ver As Version = My.Application.Info.Version
    Public UpdateVersiyon As String = ver.Major & "." & ver.Minor & "." & ver.Build & "," & ver.Revision
    Public clsAraclar As New clsGlobal
    Public CikisSor As Boolean = True
    Public Log As New Log(Application.StartupPath & "\LogDosyası.txt")
    Private ClsFix As New Fixed(mdlBaslangisAyarlari.YeniAc)
    Public MuzikRoot As String = Application.StartupPath & "\Müzikler"
    Public globalMuzik As New ClsCalmaListesi
    Public TempGlobalMuzik As New ClsCalmaListesi
    Public AnaTrackBar As New TrackBar
    Public AnaSesTrackBar As New TrackBar
    Public AnaLabel As New Label
    Public KalanZaman As New Label

    ''' <summary>
    ''' ToString returns only the name, so a ComboBox lists file names while each item still carries
    ''' its full path.
    ''' </summary>
    Public Class MultiFile
        Public DosyaAdi As String
        Public DosyaYolu As String

        Sub New(ByVal DosyaAdi_ As String, ByVal DosyaYolu_ As String)
            DosyaAdi = DosyaAdi_
            DosyaYolu = DosyaYolu_
        End Sub

        Public Overrides Function ToString() As String
            Return DosyaAdi
        End Function
    End Class

    Public Muzik As New Muzik
    Private AnaTrackBasili As Boolean = False
    Private MuzikCaliyorMu_ As Boolean = False
    ''' <summary>
    ''' Each call installs a fresh style, replacing any other default style settings the row had.
    ''' </summary>
    Public Sub Renklendir(ByVal row As System.Windows.Forms.DataGridViewRow, _
    ByVal renk As System.Drawing.Color)
        Dim renkSekli As New System.Windows.Forms.DataGridViewCellStyle

        renkSekli.BackColor = renk
        row.DefaultCellStyle = renkSekli
    End Sub
    ''' <summary>
    ''' Sizes the child to the parent minus the menu size and fixed margins: a 1024x768 parent with
    ''' a 200x50 menu gives 812x680. Any exception is swallowed, leaving the form as far as it got.
    ''' </summary>
    Public Sub MDIFormGoster(ByVal MDIForm As Form, ByVal AcilacakForm As Form, ByVal menuSize As Point)
        Try
            Application.DoEvents()
            AcilacakForm.MdiParent = MDIForm
            AcilacakForm.Show()
            AcilacakForm.BringToFront()
            AcilacakForm.Width = MDIForm.Width - (menuSize.X + 12)
            AcilacakForm.Height = MDIForm.Height - 38 - menuSize.Y
            AcilacakForm.Top = 0
            AcilacakForm.Left = 0
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Empties the panel that hosts the screens. The screens it held are disposed once the current
    ''' click has finished, since the caller may itself be one of them.
    ''' </summary>
    Public Sub PanelTemizle(ByVal panel As Control)
        ' For an empty panel the bound is -1, giving an empty array and no disposals; the copy is
        ' needed because Clear empties the collection being walked.
        Dim eskiler(panel.Controls.Count - 1) As Control
        panel.Controls.CopyTo(eskiler, 0)
        panel.Controls.Clear()
        For Each eski As Control In eskiler
            ' BeginInvoke needs the panel's window handle to exist.
            panel.BeginInvoke(New MethodInvoker(AddressOf eski.Dispose))
        Next
    End Sub
    ''' <summary>
    ''' Copies a picked sound to hedef, replacing a file of that name. A file picked from hedef's own
    ''' place is left as it is: copying a file onto itself can empty it.
    ''' </summary>
    Public Sub SesKopyala(ByVal kaynak As String, ByVal hedef As String)
        ' GetFullPath resolves relative parts, so "x\..\a.wav" and "a.wav" match; case is ignored,
        ' as with Windows paths.
        If Not String.Equals(IO.Path.GetFullPath(kaynak), IO.Path.GetFullPath(hedef), StringComparison.OrdinalIgnoreCase) Then
            IO.File.Copy(kaynak, hedef, True)
        End If
    End Sub
    Public Sub HataKayit(ByVal Exception As Exception, ByVal HataYeri As String, Optional ByVal Goster As Boolean = True, Optional ByVal Mailat As Boolean = True)
        ' Writes the message and stack trace to the log file under HataYeri before any dialog is
        ' shown.
        Log.LogYaz(Exception.Message & " Detay: " & Exception.StackTrace, HataYeri)

        If Goster Then
            MsgBox("Çalışma Sırasında Aşağıdaki Hata Oluştu." & ControlChars.Cr & ControlChars.Cr & Exception.Message, MsgBoxStyle.Critical, "Hata")
        End If
    End Sub

#Region "Muzik Composesi"

    Private Function DoubleToTimeString(ByVal double_ As Double) As String
        Dim t As New TimeSpan(0, 0, 0, Convert.ToInt32(double_))
        Return t.ToString
    End Function

    Private Sub TrackBarAyarla(ByVal p As Muzik.Pozisyon)
        ' For a 200.6 s track at 90 s: Maximum 201, Value 90, and remaining 110 s shown as
        ' 00:01:50. The +1 keeps the rounded position within Maximum.
        AnaTrackBar.Maximum = CType(p.Uzunluk + 1, Integer)
        AnaTrackBar.Value = CType(p.Pozisyon_Double / 1E+07, Integer)
        AnaLabel.Text = p.Pozisyon_String
        KalanZaman.Text = DoubleToTimeString(p.Uzunluk - p.Pozisyon_Double / 1E+07)
    End Sub

    Private Sub AnaTrackBar_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' TrackBarAyarla sets Value on every tick, which raises this handler; seeking only while
        ' the mouse is held stops ticks from seeking the player back onto itself.
        If AnaTrackBasili Then
            Muzik.MuzikPozisonunuAyarla(AnaTrackBar.Value)
        End If
    End Sub
    Private Sub AnaTrackBar_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        AnaTrackBasili = True
    End Sub

    Private Sub AnaTrackBar_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        AnaTrackBasili = False
    End Sub

    Public Property MuzikCaliyorMu() As Boolean
        Get
            Return MuzikCaliyorMu_
        End Get
        Set(ByVal value As Boolean)
            MuzikCaliyorMu_ = value
        End Set
    End Property

    Public Function MuzikCal(ByVal DosyaAdi As String, ByVal Pozisyon As Double, Optional ByRef MuzikCaliyor As Boolean = False) As Boolean
        Try
            ' Removing before adding keeps exactly one copy of each handler however often MuzikCal
            ' is called; RemoveHandler does nothing when none is attached.
            RemoveHandler Muzik.Posizyon, AddressOf TrackBarAyarla
            RemoveHandler AnaTrackBar.ValueChanged, AddressOf AnaTrackBar_ValueChanged
            RemoveHandler AnaTrackBar.MouseDown, AddressOf AnaTrackBar_MouseDown
            RemoveHandler AnaTrackBar.MouseUp, AddressOf AnaTrackBar_MouseUp
            RemoveHandler AnaSesTrackBar.ValueChanged, AddressOf AnaSesTrackBar_ValueChanged
            AddHandler Muzik.Posizyon, AddressOf TrackBarAyarla
            AddHandler AnaTrackBar.ValueChanged, AddressOf AnaTrackBar_ValueChanged
            AddHandler AnaTrackBar.MouseDown, AddressOf AnaTrackBar_MouseDown
            AddHandler AnaTrackBar.MouseUp, AddressOf AnaTrackBar_MouseUp
            AddHandler AnaSesTrackBar.ValueChanged, AddressOf AnaSesTrackBar_ValueChanged
            ' A missing file or playback error lands in the Catch and skips the next line, so
            ' MuzikCaliyorMu keeps its old value, and the function still returns True.
            Muzik.MuzikCal(DosyaAdi, Pozisyon, MuzikCaliyor)
            MuzikCaliyorMu = MuzikCaliyor
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Muzik.MuzikDurdur swallows its own errors, so the state here is cleared even if that stop
    ''' failed.
    ''' </summary>
    Public Sub MuzikDurdur()
        Muzik.MuzikDurdur()
        MuzikCaliyorMu = False
        KalanZaman.Text = ""
    End Sub

    Public Sub AnaSesTrackBar_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        SesAyarlaAnaTrack(AnaSesTrackBar.Value)
    End Sub

    Public Function SesAyarla(ByVal Seviye As Double) As Boolean
        Try
            Dim maxValue As Double = 0
            maxValue = Seviye
            ' Works out to Seviye squared over 100: 50 gives 25, which Muzik.SesAyarla turns into
            ' -3750, while 100 stays 100.
            maxValue -= (maxValue - (maxValue * Seviye) / 100)
            Muzik.SesAyarla(CType(maxValue, Integer))
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function SesAyarlaAnaTrack(ByVal Seviye As Double) As Object
        ' Reads AnaSesTrackBar.Value directly, so the Seviye argument does not change the result.
        Muzik.SesAyarla(AnaSesTrackBar.Value)
        Return True
    End Function


#End Region

#Region "Ini Okuma ve Yazma "

    Public iniDosyasiMuzik As String = Application.StartupPath & "\Muzik.ini"

    ''' <summary>
    ''' ini dosyasından bilgi okur.
    ''' </summary>
    ''' <param name="Baslik">Okunacak başlık</param>
    ''' <param name="Anahtar">Okunak anahtar ismi</param>
    ''' <returns>Dosyadan okunan değer</returns>
    ''' <remarks>ini dosyasından değer okunmak isteniyorsa kullan</remarks>
    Public Function iniOkuMuzik(ByVal Baslik As String, _
    ByVal Anahtar As String, _
    Optional ByVal VeriTipi As Fixed.IniValueType = Fixed.IniValueType.Text) As Object
        Try
            Return ClsFix.iniOku(iniDosyasiMuzik, Baslik, Anahtar, VeriTipi)
        Catch
            ' Any failure yields an empty string, whatever VeriTipi asked for.
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' ini dosyasına bilgi yazar
    ''' </summary>
    ''' <param name="Baslik">Yazılacak başlık</param>
    ''' <param name="Anahtar">Yazılacak anahtar</param>
    ''' <param name="Deger">Yazılacak anahtardaki değer</param>
    ''' <returns>True yada False olarak işlem sonucunu verir</returns>
    ''' <remarks>Ini dosyasına yazmak isteniyorsa kullan</remarks>
    Public Function iniYazMuzik(ByVal Baslik As String, _
    ByVal Anahtar As String, _
    ByVal Deger As String) As Boolean
        Try
            ClsFix.iniYaz(iniDosyasiMuzik, Baslik, Anahtar, Deger)
        Catch
            Return False
        End Try
        Return True
    End Function
#End Region
#Region "Cateringden taşınan"
    ''' <summary>
    ''' Built once, when the module first initializes, from whatever
    ''' MdlAutoPlayList_.ActiveMusicList holds at that moment.
    ''' </summary>
    Public CalmaListesi As New ClsCalmaListesi(MdlAutoPlayList_.ActiveMusicList)

#End Region

    ''' <summary>
    ''' Returns the three quick buttons on the MDI form to DimGray; Muzik.MuzikBitti calls this when
    ''' a track ends.
    ''' </summary>
    Public Sub HizliButonlariResetle()
        My.Forms.FrmMDI.BtnManuelZilCal.BackColor = Color.DimGray
        My.Forms.FrmMDI.BtnManuelZilCal.OuterBorderColor = Color.DimGray
        My.Forms.FrmMDI.BtnIstiklalMarsi.BackColor = Color.DimGray
        My.Forms.FrmMDI.BtnIstiklalMarsi.OuterBorderColor = Color.DimGray
        My.Forms.FrmMDI.BtnSaygiDurusu.BackColor = Color.DimGray
        My.Forms.FrmMDI.BtnSaygiDurusu.OuterBorderColor = Color.DimGray
    End Sub

    Public Function ComboDoldur(ByVal cmb As ComboBox, ByVal Yol As String) As Boolean
        Try
            ' Clearing first means a failure partway leaves a partial list, for example when Yol
            ' is missing or unreadable; only files directly in Yol are listed, not subfolders.
            cmb.Items.Clear()
            Dim fileName As String
            Dim file As IO.FileInfo
            For Each fileName In IO.Directory.GetFiles(Yol) 'select all files in that folder 
                file = New IO.FileInfo(fileName)
                Dim MultiFile As New MultiFile(file.Name, file.FullName)
                cmb.Items.Add(MultiFile)
            Next
        Catch
            Return False
        End Try
        Return True
    End Function


    ''' <summary>
    ''' CreateDirectory does nothing for existing folders and makes missing parents; each call has
    ''' its own Try so one failure does not stop the rest.
    ''' </summary>
    Public Sub KlasorleriKontrolEt()
        Try
            IO.Directory.CreateDirectory(Application.StartupPath & "\Müzikler")
        Catch : End Try
        Try
            IO.Directory.CreateDirectory(Application.StartupPath & "\Müzikler\Müzikler")
        Catch : End Try

        Try
            IO.Directory.CreateDirectory(Application.StartupPath & "\Müzikler\Marşlar")
        Catch : End Try

        Try
            IO.Directory.CreateDirectory(Application.StartupPath & "\Müzikler\Saygı Duruşu")
        Catch : End Try
        Try
            IO.Directory.CreateDirectory(Application.StartupPath & "\Müzikler\Anonslar")
        Catch : End Try


    End Sub
    ''' <summary>
    ''' The three boxes follow ChkGonderen: all checked when it is, all cleared when it is not.
    ''' </summary>
    Public Sub MultiChecked(ByVal ChkGonderen As CheckBox, ByVal ChkGiris As CheckBox _
            , ByVal ChkOgretmen As CheckBox, ByVal ChkCikis As CheckBox, ByVal Cagiran As String)
        If ChkGonderen.Checked Then
            ChkGiris.Checked = True
            ChkOgretmen.Checked = True
            ChkCikis.Checked = True
            Exit Sub
        End If
        ChkGiris.Checked = False
        ChkOgretmen.Checked = False
        ChkCikis.Checked = False
    End Sub

End Module
