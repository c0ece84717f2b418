' Lists the play programs stored as Program_N sections of the music ini file and lets the user
' add, edit or delete them. ListeKontrol fills the list box on load and after add or edit.
' Selecting an entry parses the program number into Aktif_Liste, which the edit and delete
' handlers use to build the section name. Adding fills the shared TempGlobalMuzik and shows
' FrmNewDersSaatleri inside FrmMDI's content panel; editing loads globalMuzik and shows
' FrmDersSaatleri the same way.
Imports System.Windows.Forms
Imports MedkaFixed.Fixed
Public Class FrmCalmaListesi

    ''' <summary>
    ''' Used here only by the delete handler, to call iniSil on the deleted program's section.
    ''' </summary>
    Dim ClsFix As New MedkaFixed.Fixed(YeniAc)

    Public ParcaListesi As String
    ''' <summary>
    ''' Set only by the list selection handler or by adding a new number, so edit and delete act on
    ''' whichever program was last selected or created.
    ''' </summary>
    Public Aktif_Liste As Integer
    ''' <summary>
    ''' Rebuilds the list from Program_0 to Program_100, or up to Son_Liste once it has passed 100,
    ''' showing only entries with Sil 0 and a non-blank name, as "name  -  label".
    ''' </summary>
    Public Sub ListeKontrol(ByVal lstCagiran As ListBox)
        lstCagiran.Items.Clear()

        Dim ListAdi, Etiket As String
        Dim Sil As Integer

        For i As Integer = 0 To Math.Max(100, CInt(iniOkuMuzik("Genel_Ayarlar", "Son_Liste", MedkaFixed.Fixed.IniValueType.icInt)))
            ListAdi = iniOkuMuzik("Program_" & i, "ListeAdi")
            Etiket = iniOkuMuzik("Program_" & i, "Etiket")
            Sil = iniOkuMuzik("Program_" & i, "Sil", MedkaFixed.Fixed.IniValueType.icInt)
            If Sil = 0 Then
                If Not Trim(ListAdi) = "" Then
                    ' This text layout is what lstListe_SelectedIndexChanged parses: the default
                    ' name "Program N" puts the first digit at index 8.
                    lstCagiran.Items.Add(ListAdi & "  -  " & Etiket)
                End If
            End If
        Next
    End Sub


    Private Sub btnOgrenciZili_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    

    Private Sub FrmCalmaListesi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListeKontrol(lstListe)
    End Sub

    

    Private Sub MrtButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub lstListe_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstListe.SelectedIndexChanged
        Try
            ' IndexOf finds the first dash. In "Program 7  -  " the dash is at 11, so chars 8 and
            ' 9, "7 ", are read and convert to 7. In "Program 12  -  " the dash is at 12, giving
            ' "12 " and 12.
            Dim TireYeri As Integer = lstListe.Text.IndexOf("-")
            ' A dash anywhere else, or text that fails to convert, leaves Aktif_Liste as it was;
            ' the Catch swallows the conversion error.
            If TireYeri = 10 Then
                Aktif_Liste = Convert.ToString(lstListe.Text.Chars(8))
            ElseIf TireYeri = 11 Then
                Aktif_Liste = Convert.ToString(lstListe.Text.Chars(8) & lstListe.Text.Chars(9))
            ElseIf TireYeri = 12 Then
                Aktif_Liste = Convert.ToString(lstListe.Text.Chars(8) & lstListe.Text.Chars(9) & lstListe.Text.Chars(10))
            ElseIf TireYeri = 13 Then
                Aktif_Liste = Convert.ToString(lstListe.Text.Chars(8) & lstListe.Text.Chars(9) & lstListe.Text.Chars(10) & lstListe.Text.Chars(11))
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnYeniProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnYeniProgram.Click
        Dim Sil As Integer
        Dim ListeIndex As Integer
        Dim RetValue2 As Boolean = True
        ' Reuses the lowest numbered slot from 0 to 99 that the delete handler flagged with Sil 1,
        ' before taking a new number.
        For i = 0 To 99
            Sil = iniOkuMuzik("Program_" & i, "Sil", MedkaFixed.Fixed.IniValueType.icInt)
            If Sil = 1 Then
                ListeIndex = i
                RetValue2 = False
                Exit For
            End If
        Next

        If RetValue2 Then
            ' A new number is Son_Liste plus one, e.g. Son_Liste 7 gives Program_8 and stores 8
            ' back. ListeKontrol and the day's program scan read up to Son_Liste.
            Dim SLSave As Integer = iniOkuMuzik("Genel_Ayarlar", "Son_Liste", MedkaFixed.Fixed.IniValueType.icInt) + 1
            TempGlobalMuzik = New ClsCalmaListesi("Program_" & SLSave)
            Aktif_Liste = SLSave
            TempGlobalMuzik.ListelAyarlar_.Sil = "0"
            TempGlobalMuzik.ListelAyarlar_.ListeAdi = "Program " & SLSave
            TempGlobalMuzik.ListelAyarlar_.Etiket = ""
            TempGlobalMuzik.ListelAyarlar_.CalmaTipi = ""
            TempGlobalMuzik.ListelAyarlar_.CalmaZamani = ""

            ' Son_Liste is saved before the editor form is shown, so the number stays taken
            ' whatever happens in that form.
            iniYazMuzik("Genel_Ayarlar", "Son_Liste", SLSave)
            Dim ofrm As New FrmNewDersSaatleri
            ofrm.Dock = DockStyle.Fill
            ' TopLevel must be False before a Form can be added to another control's Controls
            ' collection.
            ofrm.TopLevel = False
            PanelTemizle(FrmMDI.PnlIcerik)
            FrmMDI.PnlIcerik.Controls.Add(ofrm)
            ofrm.Visible = True
            FrmMDI.GosterGizle(False, False)
        ElseIf Not RetValue2 Then
            ' A reused slot keeps Son_Liste unchanged, since its number is already within the
            ' scanned range.
            TempGlobalMuzik = New ClsCalmaListesi("Program_" & ListeIndex)
            TempGlobalMuzik.ListelAyarlar_.Sil = "0"
            TempGlobalMuzik.ListelAyarlar_.ListeAdi = "Program " & ListeIndex
            TempGlobalMuzik.ListelAyarlar_.Etiket = ""
            TempGlobalMuzik.ListelAyarlar_.CalmaTipi = ""
            TempGlobalMuzik.ListelAyarlar_.CalmaZamani = ""
            Dim ofrm As New FrmNewDersSaatleri
            ofrm.Dock = DockStyle.Fill
            ofrm.TopLevel = False
            PanelTemizle(FrmMDI.PnlIcerik)
            FrmMDI.PnlIcerik.Controls.Add(ofrm)
            ofrm.Visible = True
            FrmMDI.GosterGizle(False, False)
        End If
        FrmProgramAyarlari.CagiranTipi = "Wizard"
        ' Reloading here lets the list show a newly created program.
        ListeKontrol(lstListe)
    End Sub

    Private Sub BtnProgramDuzenle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProgramDuzenle.Click
        If lstListe.SelectedIndex = -1 Then
            MsgBox("Güncelleme Yapacağınız Programı Seçiniz")
        Else
            ' Uses Aktif_Liste rather than the selected index, because list positions skip deleted
            ' and blank programs and do not match section numbers.
            globalMuzik = New ClsCalmaListesi("Program_" & Aktif_Liste)
            Dim ofrm2 As New FrmDersSaatleri
            ofrm2.Dock = DockStyle.Fill
            ofrm2.TopLevel = False
            PanelTemizle(FrmMDI.PnlIcerik)
            FrmMDI.PnlIcerik.Controls.Add(ofrm2)
            ofrm2.Visible = True
            FrmMDI.GosterGizle(False, False)
        End If
        ListeKontrol(lstListe)
    End Sub

    Private Sub BtnProgramSil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProgramSil.Click
        If lstListe.SelectedIndex = -1 Then
        ElseIf Not lstListe.Items.Count = 0 Then
            ' The program currently in play, compared by its section name, cannot be deleted.
            If ActiveMusicList = "Program_" & Aktif_Liste Then
                MessageBox.Show("Aktif Program Silinemez, Silmek İçin Ayarlardan Program Çalma Zamanlarını Değiştirin", "Aktif Program Silinemez", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                Exit Sub
            ElseIf MessageBox.Show("Programı Silmek İstiyormusunuz", "Onay", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Yes Then

                ' Setting Sil to 1 hides the program from ListeKontrol and makes its slot reusable
                ' by the add handler. CalmaTipi and CalmaZamani are cleared as well.
                iniYazMuzik("Program_" & Aktif_Liste, "Sil", 1)
                iniYazMuzik("Program_" & Aktif_Liste, "CalmaTipi", "")
                iniYazMuzik("Program_" & Aktif_Liste, "CalmaZamani", "")
                ClsFix.iniSil(iniDosyasiMuzik, "Program_" & Aktif_Liste)
                ' The item is removed directly instead of reloading the list, which leaves the
                ' other entries and their positions as they are.
                lstListe.Items.RemoveAt(lstListe.SelectedIndex)
            End If
        Else
            MsgBox("Silinecek Program Yok") : Exit Sub
        End If

    End Sub
End Class
