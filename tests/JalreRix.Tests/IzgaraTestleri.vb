Imports RenvoTo.Controls

''' <summary>RennoniaDataGridView (001), bound to a DataTable on a shown form.</summary>
Public Class IzgaraTestleri

    ''' <summary>Opens the protected double-click and dialog-key handlers to the tests.</summary>
    Private Class Izgara
        Inherits RennoniaDataGridView
        Public Sub CiftTikla(ByVal satir As Integer)
            OnCellDoubleClick(New DataGridViewCellEventArgs(1, satir))
        End Sub
        Public Function Tus(ByVal tus_ As Keys) As Boolean
            Return ProcessDialogKey(tus_)
        End Function
    End Class

    Private Shared Function Kur(ByVal form As Form, ByVal secimKutusu As Boolean) As Izgara
        Dim g As New Izgara With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .SecimKutusu = secimKutusu}
        form.Controls.Add(g)
        form.Show()
        Dim t As New DataTable
        t.Columns.Add("Ad") : t.Columns.Add("No")
        t.Rows.Add("a", "1") : t.Rows.Add("b", "2") : t.Rows.Add("c", "3")
        g.DataSource = t
        If secimKutusu Then
            ' Under Mono the first binding loses rows when the check-box column is put in (reported as a product bug); a second binding shows them.
            g.DataSource = Nothing
            g.DataSource = t
        End If
        Pompala(50)
        Return g
    End Function

    <Fact>
    Public Sub SecimKutusu_CiftTiklamaBoslukVeTopluSecim()
        Using f As New Form
            Dim g = Kur(f, True)
            g.SecimKutusuSecimRenk = Color.Gold
            Assert.Equal(3, g.Rows.Count)
            g.CiftTikla(1)
            Assert.Equal(1, g.Item("KolonSec", 1).Value)
            Assert.Equal(Color.Gold, g.Rows(1).DefaultCellStyle.BackColor)
            g.CiftTikla(1)
            Assert.Equal(0, g.Item("KolonSec", 1).Value)
            Assert.Equal(g.DefaultCellStyle.BackColor, g.Rows(1).DefaultCellStyle.BackColor)

            g.CurrentCell = g.Item("Ad", 2)
            g.NumarikKolon = True
            g.Tus(Keys.Space)
            Assert.Equal({2}, g.SeciliSatirlar.Cast(Of DataGridViewRow).Select(Function(s) s.Index))

            g.TumunuSec()
            Assert.Equal(3, g.SeciliSatirlar.Count)
            Assert.All(g.Rows.Cast(Of DataGridViewRow), Sub(s) Assert.Equal(Color.Gold, s.DefaultCellStyle.BackColor))
            g.HicbiriniSecme()
            Assert.Empty(g.SeciliSatirlar)
            ' An empty grid has no current row for Space to toggle.
            g.DataSource = CType(g.DataSource, DataTable).Clone()
            Assert.False(g.Tus(Keys.Space))
        End Using
    End Sub

    <Fact>
    Public Sub Tuslar_SayisalKolonHarfiYutarEnterSonrakiHucreye()
        Using f As New Form
            Dim g = Kur(f, False)
            g.NumarikKolon = True
            g.SatirModu = RennoniaDataGridView.SatirModu_ENM.Enter
            Assert.True(g.Tus(Keys.A))
            Assert.False(g.Tus(Keys.D5))
            g.CurrentCell = g.Item(0, 1)
            Assert.True(g.Tus(Keys.Return))
            Assert.Equal(New Point(1, 1), g.CurrentCellAddress)
            Assert.True(g.Tus(Keys.Return))
            Assert.Equal(New Point(0, 2), g.CurrentCellAddress)
            ' Check boxes switched on after binding wait for the next binding's column.
            g.SecimKutusu = True
            g.CiftTikla(0)
            Assert.False(g.Tus(Keys.Space))
            Assert.False(g.Columns.Contains("KolonSec"))
            ' In an empty grid Enter has no cell to move from.
            g.DataSource = CType(g.DataSource, DataTable).Clone()
            Assert.True(g.Tus(Keys.Return))
        End Using
    End Sub
End Class
