''' <summary>
''' Shows the songs of one section of the music INI in a list box, lets the user add files from an
''' open-file dialog or remove the selected entry, and rewrites that section when the form closes.
''' DuzenlenecekParcaListesi names the section and must be set before the form loads, since loading
''' and closing both read it and closing clears it. The list box is the only working copy: nothing
''' is written to the INI until FormClosing.
''' </summary>
Public Class FrmGenelParcaListesiDuzenle
    'FrmGenelParcaListesiDuzenle dosyasında gerekli ayarlamaları yapıyor (parça sayısı dosyasını düzenliyor vb..)
    Public DuzenlenecekParcaListesi As String
    Private clsfix As New MedkaFixed.Fixed(YeniAc)
    Private Sub GetParcaListeListem()
        'Adı iyi verilmemiş olayın tamamında parçaları listboxa ekliyor
        LstMuzikList.Items.Clear()
        Dim MuzikSayisi As Integer
        ' When the Sil key reads True, the loop below exits on its first pass, so the list box
        ' stays empty.
        Dim Load As Boolean = iniOkuMuzik(DuzenlenecekParcaListesi, "Sil", MedkaFixed.Fixed.IniValueType.Boolean)
        MuzikSayisi = iniOkuMuzik(DuzenlenecekParcaListesi, "ParcaSayisi", MedkaFixed.Fixed.IniValueType.Integer)
        ' Reading stops at the first empty MuzikN value, so entries after a gap are not shown; a
        ' count of 0 skips the loop.
        For i = 0 To MuzikSayisi - 1
            Dim Muzik As String = iniOkuMuzik(DuzenlenecekParcaListesi, "Muzik" & i, MedkaFixed.Fixed.IniValueType.String)
            If Load = False And Not Muzik = "" Then
                LstMuzikList.Items.Add(Muzik)
            Else : Exit For
            End If
        Next
        LblMuzikSayisi.Text = "Müzik Sayısı: " & LstMuzikList.Items.Count
    End Sub
    Private Sub FrmGenelParcaListesiDuzenle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetParcaListeListem()
    End Sub
    Private Sub FrmGenelParcaListesiDuzenle_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'Form Kapanırken de kaydediyor
        Dim ParcaAdiAl As String = iniOkuMuzik(DuzenlenecekParcaListesi, "ParcaListesiAdi", MedkaFixed.Fixed.IniValueType.String)
        clsfix.iniSil(iniDosyasiMuzik, DuzenlenecekParcaListesi)
        iniYazMuzik(DuzenlenecekParcaListesi, "ParcaListesiAdi", ParcaAdiAl)
        For i = 0 To LstMuzikList.Items.Count - 1
            ' Keys are renumbered from 0 in list order; removing the second of three songs writes
            ' Muzik0 and Muzik1 and a count of 2.
            iniYazMuzik(DuzenlenecekParcaListesi, "Muzik" & i, LstMuzikList.Items.Item(i))
        Next
        iniYazMuzik(DuzenlenecekParcaListesi, "ParcaSayisi", LstMuzikList.Items.Count)
        DuzenlenecekParcaListesi = ""
    End Sub
    Private Sub BtnEkle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEkle.Click
        ' The 250 limit is checked before the dialog opens and again while files are added.
        If Not LstMuzikList.Items.Count > 249 Then
            MuzikEkle(DuzenlenecekParcaListesi, LstMuzikList.Items.Count, LstMuzikList)
        Else : MsgBox("Parça Listesine Maximum 250 Tane Müzik Ekleyebilirsiniz", , "Müzik Sayısı Aşılamaz")
        End If
    End Sub
    Private Sub BtnSil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSil.Click
        If MessageBox.Show("Müzik Dosyası Silinsin mi?", "Onay", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk) = Windows.Forms.DialogResult.Yes Then
            Try 'Null yollamayayım diye var
                ' With nothing selected SelectedIndex is -1, so RemoveAt throws and the empty
                ' Catch ignores it.
                LstMuzikList.Items.RemoveAt(LstMuzikList.SelectedIndex)
                LblMuzikSayisi.Text = "Müzik Sayısı: " & LstMuzikList.Items.Count
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub MuzikEkle(ByVal ParcaListesi As String, ByVal MuzikNo As Integer, ByVal LstBox As ListBox)
        OflMuzikEkle.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyMusic
        If OflMuzikEkle.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim Konum As Integer = 0
            Dim MuzikAdi As String = ""
            Dim AcikOlanDosya As String = OflMuzikEkle.FileName
            Dim MuzikKonumu As String() = OflMuzikEkle.FileNames
            For Each MuzikDosyasi As String In MuzikKonumu
                ' With 248 songs already listed and five files picked, only two are added before
                ' the count reaches 250.
                If LstBox.Items.Count > 249 Then Exit For
                Konum = MuzikDosyasi.LastIndexOf("\")
                MuzikAdi = MuzikDosyasi.Substring((Konum + 1), (MuzikDosyasi.Length - (Konum + 1)))
                ' The full path is added, and that path is what the close handler saves.
                LstBox.Items.Add(MuzikDosyasi)
                MuzikNo += 1
            Next
        End If
        ' The label is refreshed even when the dialog is cancelled.
        LblMuzikSayisi.Text = "Müzik Sayısı: " & LstMuzikList.Items.Count
    End Sub
End Class
