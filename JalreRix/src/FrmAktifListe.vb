''' <summary>
''' The home screen: today's active program, its bell plan and the player controls. It also fills
''' FrmMDI's footer boxes from the active program's settings.
''' </summary>
Public Class FrmAktifListe

    Private Sub FrmAktifListe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The player controls live in mdlGlobal; adding them here moves them onto this screen.
        AnaTrackBar.Dock = DockStyle.Top
        AnaLabel.Dock = DockStyle.Top
        AnaSesTrackBar.Dock = DockStyle.Bottom
        AnaSesTrackBar.Maximum = 100
        PnlOynatici.Controls.Add(AnaTrackBar)
        PnlOynatici.Controls.Add(AnaLabel)
        PnlOynatici.Controls.Add(AnaSesTrackBar)

        LvwCalmaPlani.Items.Clear()
        If ActiveMusicList = "" Or ActiveMusicList = "Program Yok" Then
            LblProgram.Text = "Bugün Aktif Program Yok"
            FrmMDI.TxtGlobalListeAdi.Text = ""
            FrmMDI.TxtGlobalEtiket.Text = ""
            FrmMDI.TxtGlobalCalmaTipi.Text = ""
            Exit Sub
        End If

        ' A new list points the shared section name back at today's program.
        Dim Aktif As New ClsCalmaListesi(ActiveMusicList)
        LblProgram.Text = "Aktif Program: " & Aktif.ListelAyarlar_.Etiket
        FrmMDI.TxtGlobalListeAdi.Text = Aktif.ListelAyarlar_.ListeAdi
        FrmMDI.TxtGlobalEtiket.Text = Aktif.ListelAyarlar_.Etiket
        FrmMDI.TxtGlobalCalmaTipi.Text = Aktif.ListelAyarlar_.CalmaTipi
        For Each Satir As ClsCalmaListesi.MultiCalmaPlani In Aktif.CalmaPlani
            If Satir.Saat <> "" Then LvwCalmaPlani.Items.Add(New ListViewItem(New String() {Satir.Ad, Satir.Saat}))
        Next
    End Sub
End Class
