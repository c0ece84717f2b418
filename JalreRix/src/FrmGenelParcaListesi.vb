''' <summary>
''' Lists the playlist sections ("ParcaListesi" plus a number) stored in the music ini file and lets
''' the user add, edit, delete or pick one. ParcaListeleriGetir rebuilds the list box from the ini
''' file after loading and after each addition. Choosing an entry turns its display name into a
''' section name in TxtSecilenList. The other buttons read that name. The public SecilenListe field
''' holds the chosen section when the form closes; it is empty if nothing was chosen.
''' </summary>
Public Class FrmGenelParcaListesi
    ''' <summary>
    ''' Scratch fields that the loader overwrites for each section, so they keep the last section
    ''' read.
    ''' </summary>
    Public ParcListAdi As String
    Public Sil As Boolean
    Public SecilenListe As String
    ''' <summary>
    ''' Used only to remove a deleted list's section from the ini file.
    ''' </summary>
    Private clsfix As New MedkaFixed.Fixed(YeniAc)

    Private Sub ParcaListeleriGetir()
        LstParcaList.Items.Clear()
        ' Sections 0 to 100 are read, or up to Son_Parca once the growing counter has passed 100.
        ' Entries with an empty name or with Sil set are hidden.
        For cikis As Integer = 0 To Math.Max(100, CInt(iniOkuMuzik("Genel_Ayarlar", "Son_Parca", MedkaFixed.Fixed.IniValueType.Integer)))
            ParcListAdi = iniOkuMuzik("ParcaListesi" & cikis, "ParcaListesiAdi", MedkaFixed.Fixed.IniValueType.String)
            Sil = iniOkuMuzik("ParcaListesi" & cikis, "Sil", MedkaFixed.Fixed.IniValueType.Boolean)
            If ParcListAdi <> "" And Sil = False Then
                LstParcaList.Items.Add(ParcListAdi)
            End If
        Next
        ' The refilled list has no selection, so the box no longer names one either.
        TxtSecilenList.Text = ""
        SecilenListe = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEkle.Click
        ' The limit counts visible lists, not the counter, so deleted lists free up room.
        If LstParcaList.Items.Count < 100 Then
            ' The new number is always the stored counter plus one, even after deletions; with
            ' Son_Parca at 4, section ParcaListesi5 is written and named "Parça Listesi 5".
            Dim YeniParcaNo As Integer = iniOkuMuzik("Genel_Ayarlar", "Son_Parca", MedkaFixed.Fixed.IniValueType.Integer) + 1
            iniYazMuzik("ParcaListesi" & YeniParcaNo, "Sil", 0)
            iniYazMuzik("ParcaListesi" & YeniParcaNo, "ParcaListesiAdi", "Parça Listesi " & YeniParcaNo)
            ' The counter is written last, and the list is then reloaded so the new entry shows.
            iniYazMuzik("Genel_Ayarlar", "Son_Parca", YeniParcaNo)
            Call ParcaListeleriGetir()
        Else
            MsgBox("Maximum 100 Tane Parça Listesi Oluşturabilirsiniz", MsgBoxStyle.OkOnly, "Parça Sayısı Aşılamaz")
        End If
    End Sub

    Private Sub FrmGenelParcaListesi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ParcaListeleriGetir()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstParcaList.SelectedIndexChanged
        Try
            Dim SelectItem As String
            SelectItem = LstParcaList.Text
            Dim SelectItemIndex As String = ""
            ' "Parça Listesi " is 14 characters, so the digits start at index 14; for example
            ' "Parça Listesi 12" has length 16, which gives "12" and then "ParcaListesi12". A name
            ' of any other length leaves only the prefix.
            If SelectItem.Length = 15 Then
                SelectItemIndex = Convert.ToString(LstParcaList.Text.Chars(14))
            ElseIf SelectItem.Length = 16 Then
                SelectItemIndex = LstParcaList.Text.Chars(14) & LstParcaList.Text.Chars(15)
            ElseIf SelectItem.Length = 17 Then
                SelectItemIndex = LstParcaList.Text.Chars(14) & LstParcaList.Text.Chars(15) & LstParcaList.Text.Chars(16)
            End If
            TxtSecilenList.Text = "ParcaListesi" & SelectItemIndex
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnKaydet.Click
        SecilenListe = TxtSecilenList.Text
        ' With nothing selected, OK closes the form with an empty result, and Cancel keeps the
        ' form open.
        If SecilenListe = "" Then
            If MessageBox.Show("Parça Listesi Seçmediniz Yine de Çıkmak İstiyormusunuz?", "Parça Liste Seçilmedi", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub BtnDuzenle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDuzenle.Click
        SecilenListe = TxtSecilenList.Text
        If SecilenListe <> "" Then
            Dim DuzenleFrm As FrmGenelParcaListesiDuzenle
            DuzenleFrm = New FrmGenelParcaListesiDuzenle
            DuzenleFrm.Text = "Aktif Liste:" & SecilenListe
            DuzenleFrm.DuzenlenecekParcaListesi = SecilenListe
            DuzenleFrm.ShowDialog()
            DuzenleFrm.Dispose()
            ' Only the field is cleared here, so the text box still names the edited list.
            SecilenListe = ""
        Else
            MessageBox.Show("Parça Listesi Seçimi Yapmadınız", "Liste Seçiniz")
        End If
    End Sub

    Private Sub BtnSil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSil.Click
        SecilenListe = TxtSecilenList.Text
        If SecilenListe <> "" Then
            If MessageBox.Show("Parça Listesini Silinsin mi?", "Onay", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                LstParcaList.Items.RemoveAt(LstParcaList.SelectedIndex)
                TxtSecilenList.Text = ""
                ' Sil is set before the section is removed, so the loader would hide the entry
                ' even if the section remained.
                iniYazMuzik(SecilenListe, "Sil", 1)
                clsfix.iniSil(iniDosyasiMuzik, SecilenListe)
            End If
        Else
            MessageBox.Show("Silmek İstediğiniz Parçayı Seçiniz", "Liste Seçiniz")
        End If
    End Sub

    Private Sub btnBosBirak_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBosBirak.Click
        ' Closes the form with an empty result on purpose.
        SecilenListe = ""
        Me.Close()
    End Sub
End Class
