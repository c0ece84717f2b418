' Keeps start-up settings in memory and loads and saves the announcement-screen flag in the
' current user's registry; OtomatikGuncelle is held in memory only, starting as True.
Option Strict On

Imports Microsoft.Win32

Module mdlBaslangisAyarlari
    Private clsFix As New MedkaFixed.Fixed(YeniAc)

#Region "Register Fields"
    Private AcilistaDuyuruEkraniGoster_ As Boolean = False
    Private OtomatikGuncelle_ As Boolean = True
    Public Property AcilistaDuyuruEkraniGoster() As Boolean
        Get
            Return AcilistaDuyuruEkraniGoster_
        End Get
        Set(ByVal value As Boolean)
            AcilistaDuyuruEkraniGoster_ = value
        End Set
    End Property

    Public Property OtomatikGuncelle() As Boolean
        Get
            Return OtomatikGuncelle_
        End Get
        Set(ByVal value As Boolean)
            OtomatikGuncelle_ = value
        End Set
    End Property
#End Region

    Public ReadOnly Property YeniAc() As String
        Get
            Return "FIXED_LIBRARY_KEY"
        End Get
    End Property

    Public Function TumAyarlariOku() As Boolean
        Try
            ' A missing value yields GetValue's default and a missing key yields Nothing, which
            ' the If turns into "1", so either case counts as on.
            Dim deger As String = CStr(If(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Ornek Firma\Ornek Uygulama", "guncelleme bilgisi", "1"), "1"))
            ' Any nonzero number read means true.
            AcilistaDuyuruEkraniGoster = clsFix.ToInt(deger) <> 0
            Return True
        Catch ex As System.Exception
            Return False
        End Try
    End Function

    Public Function TumAyarlariKaydet() As Boolean

        Try
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Ornek Firma\Ornek Uygulama", "guncelleme bilgisi", clsFix.BoolToInt(AcilistaDuyuruEkraniGoster))
            ' Reads back what was just written so the property matches the stored value; the
            ' result of that read is not checked.
            TumAyarlariOku()
            Return True
        Catch ex As System.Exception
            Return False
        End Try
    End Function

End Module
