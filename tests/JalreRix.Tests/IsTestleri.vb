Imports System.IO
Imports JalreRix

''' <summary>One short test for each of the program's jobs, run from the program's start.</summary>
Public Class IsTestleri
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Temizle()
    End Sub

    <Fact>
    Public Sub Baslangic_AnaEkraniKlasorleriVeIniDosyasiniKurar()
        Temizle()
        JalreRix.My.MyProject.Forms.FrmMDI = Nothing
        Ana.Show()
        Pompala(50)
        Assert.IsType(Of FrmAktifListe)(Ana.PnlIcerik.Controls(0))
        Assert.True(Directory.Exists(Path.Combine(Klasor, "Müzikler", "Anonslar")))
        Assert.Contains("Son_Liste", File.ReadAllText(MuzikIni))
    End Sub

    <Fact>
    Public Sub ManuelZil_ProgramYokkenUyarir()
        Baslat("[Genel_Ayarlar]" & vbLf & "Son_Liste=0" & vbLf)
        Assert.Equal("Uzman Zil - Aktif Program Yok", Ana.Text)
        Dim mesaj = Diyalog(Sub() Ana.BtnManuelZilCal.PerformClick())
        Assert.Contains("Bugün Aktif Program Yok", mesaj)
    End Sub
End Class
