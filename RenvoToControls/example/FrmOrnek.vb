Imports System.Data
Imports RenvoTo.Controls

Module Baslangic
    Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New FrmOrnek())
    End Sub
End Module

Public Class FrmOrnek : Inherits Form
    Friend WithEvents Izgara As New RennoniaDataGridView()
    Friend WithEvents BtnTumunuSec As New Button()
    Friend WithEvents BtnHicbiriniSecme As New Button()
    Friend LblSecili As New Label()

    Public Sub New()
        Me.Text = "RennoniaDataGridView örneği"
        Me.ClientSize = New Size(420, 260)

        Dim Tablo As New DataTable()
        Tablo.Columns.Add("Ad", GetType(String))
        Tablo.Columns.Add("Sayi", GetType(Integer))
        Tablo.Rows.Add("Birinci ders", 40)
        Tablo.Rows.Add("Teneffüs", 10)
        Tablo.Rows.Add("İkinci ders", 40)
        Tablo.Rows.Add("Öğle arası", 45)

        Izgara.SetBounds(10, 10, 400, 170)
        Izgara.AllowUserToAddRows = False
        ' SecimKutusu must be set before DataSource; the column is added when binding completes.
        Izgara.SecimKutusu = True
        Izgara.NumarikKolon = True
        Izgara.SatirModu = RennoniaDataGridView.SatirModu_ENM.Enter
        Izgara.DataSource = Tablo

        BtnTumunuSec.Text = "Tümünü Seç"
        BtnTumunuSec.SetBounds(10, 190, 120, 28)
        BtnHicbiriniSecme.Text = "Hiçbirini Seçme"
        BtnHicbiriniSecme.SetBounds(140, 190, 120, 28)
        LblSecili.SetBounds(10, 228, 400, 20)

        Me.Controls.AddRange(New Control() {Izgara, BtnTumunuSec, BtnHicbiriniSecme, LblSecili})
        ' Under Mono the first binding loses its rows when OnDataBindingComplete re-adds the
        ' columns; binding again (the check column is then already there) brings them back.
        Izgara.DataSource = Nothing
        Izgara.DataSource = Tablo
        SeciliGoster()
    End Sub

    Private Sub SeciliGoster()
        LblSecili.Text = "Seçili satır: " & Izgara.SeciliSatirlar.Count
    End Sub

    Private Sub BtnTumunuSec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnTumunuSec.Click
        Izgara.TumunuSec()
        SeciliGoster()
    End Sub

    Private Sub BtnHicbiriniSecme_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnHicbiriniSecme.Click
        Izgara.HicbiriniSecme()
        SeciliGoster()
    End Sub

    ' CellDoubleClick is raised before the grid toggles the box, so the count follows CellValueChanged.
    Private Sub Izgara_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Izgara.CellValueChanged
        SeciliGoster()
    End Sub
End Class
