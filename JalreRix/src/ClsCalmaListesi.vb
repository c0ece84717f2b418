' Builds and stores a school bell schedule. Each of three shifts holds 24 lessons, and each lesson
' has a student entry bell, a teacher bell and a student exit bell. Every bell setting is read or
' written through iniOkuMuzik/iniYazMuzik under the list name in the shared ListeAdi_, and nothing
' is cached, so each property get or set goes straight to the store. The constructor fills the
' lessons by reflection so that each bell carries its own key strings, and CalmaPlaniUpdate
' flattens part of them into timed MultiCalmaPlani rows. ListelAyarlar, ListeCalismaYontemi and
' ParcaListesi use the same store for list-wide settings and numbered track lists.
Imports MedkaFixed

Public Class ClsCalmaListesi
    ''' <summary>
    ''' Created once, when the class is first used, from mdlBaslangisAyarlari.YeniAc, and shared by
    ''' every instance.
    ''' </summary>
    Public Shared ClsFix As New Fixed(mdlBaslangisAyarlari.YeniAc)
    ''' <summary>
    ''' Shared by all instances and read at the moment of each ini call, not when a bell is built.
    ''' Assigning it, for example through the one-argument constructor, redirects every existing
    ''' bell and settings struct to the new list.
    ''' </summary>
    Public Shared ListeAdi_ As String
    ''' <summary>
    ''' These are value-type fields that the constructor replaces with filled copies. A default one
    ''' holds bells whose key strings are Nothing.
    ''' </summary>
    Public Sabahci_ As Sabahci
    Public Oglenci_ As Oglenci
    Public Haftasonu_ As Haftasonu

    ''' <summary>
    ''' Needs no initialization, because its properties only combine fixed keys with the current
    ''' ListeAdi_ on each access.
    ''' </summary>
    Public ListelAyarlar_ As ListelAyarlar

    ''' <summary>
    ''' Gives every lesson of the three shifts its three bells, so that their keys exist.
    ''' </summary>
    Sub New()
        ' New Sabahci is passed as ValueType, so it is boxed once. DersleriKur writes into that
        ' box, and the returned box is unboxed back into the field.
        Sabahci_ = DersleriKur(New Sabahci, ZilTipi.Sabahci)
        Oglenci_ = DersleriKur(New Oglenci, ZilTipi.Oglenci)
        Haftasonu_ = DersleriKur(New Haftasonu, ZilTipi.Haftasonu)
    End Sub

    Sub New(ByVal ListeAdi As String)
        ' Me.New runs first so every lesson exists. The list name set afterwards is shared and is
        ' not part of any key, so this order does not change the keys.
        Me.New()
        ListeAdi_ = ListeAdi
    End Sub

    ''' <summary>
    ''' Fills the Ders_1 to Ders_24 fields of a boxed shift. The keys are fixed: entry and exit are
    ''' the student's bell with "_Giris" or "_Cikis", the teacher's bell has no suffix.
    ''' </summary>
    Private Shared Function DersleriKur(ByVal Vardiya As ValueType, ByVal Tipi As ZilTipi) As ValueType
        ' SetValue here modifies the boxed object itself. If the parameter were typed as the
        ' struct, each SetValue would box a temporary copy and the writes would be lost. Field
        ' order does not matter, because the lesson number comes from each field's name.
        For Each Alan As Reflection.FieldInfo In Vardiya.GetType.GetFields
            ' Takes everything after "Ders_", e.g. "Ders_7" gives 7 and "Ders_24" gives 24. A
            ' public field named any other way makes CInt throw, so new fields must keep this
            ' pattern.
            Dim No As Integer = CInt(Alan.Name.Substring(5))
            Dim Yeni As Ders
            ' For the morning shift, lesson 7, this bell's base key is
            ' "Sabahci_Ders_7_Ogrenci_Zili_Giris" and its time key is that base plus "_Saat".
            Yeni.Giris = New ZilSistemi(No, Tipi, ZilTipi.Ogrenci, "", ZilTipi.Giris)
            ' GirisTipi keeps its default, so no direction suffix is added: for the afternoon
            ' shift, lesson 7, the base key is "Oglenci_Ders_7_Ogretmen_Zili".
            Yeni.Ogretmen = New ZilSistemi(No, Tipi, ZilTipi.Ogretmen, "")
            Yeni.Cikis = New ZilSistemi(No, Tipi, ZilTipi.Ogrenci, "", ZilTipi.Cikis)
            ' Yeni is a value, so SetValue copies the whole lesson into the box.
            Alan.SetValue(Vardiya, Yeni)
        Next
        Return Vardiya
    End Function

    ''' <summary>
    ''' Rebuilt on every read, so each access makes a new list and performs fresh ini reads for all
    ''' the times.
    ''' </summary>
    ReadOnly Property CalmaPlani() As ArrayList
        Get
            Return CalmaPlaniUpdate()
        End Get
    End Property
    ''' <summary>
    ''' Yields 90 rows: lessons 1 to 15 of Sabahci_ and then of Oglenci_, three per lesson in the
    ''' order entry, teacher, exit. Haftasonu_ and lessons 16 to 24 are not included. Each row's
    ''' Saat is the time as read now, while its Ders is a copy whose bells still point at live ini
    ''' keys.
    ''' </summary>
    Function CalmaPlaniUpdate() As ArrayList
        Dim Cikti As New ArrayList
        With Sabahci_
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders1 Giriş", .Ders_1.Giris.Saat, .Ders_1))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders1 Öğretmen", .Ders_1.Ogretmen.Saat, .Ders_1))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders1 Çıkış", .Ders_1.Cikis.Saat, .Ders_1))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders2 Giriş", .Ders_2.Giris.Saat, .Ders_2))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders2 Öğretmen", .Ders_2.Ogretmen.Saat, .Ders_2))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders2 Çıkış", .Ders_2.Cikis.Saat, .Ders_2))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders3 Giriş", .Ders_3.Giris.Saat, .Ders_3))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders3 Öğretmen", .Ders_3.Ogretmen.Saat, .Ders_3))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders3 Çıkış", .Ders_3.Cikis.Saat, .Ders_3))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders4 Giriş", .Ders_4.Giris.Saat, .Ders_4))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders4 Öğretmen", .Ders_4.Ogretmen.Saat, .Ders_4))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders4 Çıkış", .Ders_4.Cikis.Saat, .Ders_4))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders5 Giriş", .Ders_5.Giris.Saat, .Ders_5))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders5 Öğretmen", .Ders_5.Ogretmen.Saat, .Ders_5))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders5 Çıkış", .Ders_5.Cikis.Saat, .Ders_5))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders6 Giriş", .Ders_6.Giris.Saat, .Ders_6))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders6 Öğretmen", .Ders_6.Ogretmen.Saat, .Ders_6))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders6 Çıkış", .Ders_6.Cikis.Saat, .Ders_6))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders7 Giriş", .Ders_7.Giris.Saat, .Ders_7))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders7 Öğretmen", .Ders_7.Ogretmen.Saat, .Ders_7))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders7 Çıkış", .Ders_7.Cikis.Saat, .Ders_7))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders8 Giriş", .Ders_8.Giris.Saat, .Ders_8))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders8 Öğretmen", .Ders_8.Ogretmen.Saat, .Ders_8))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders8 Çıkış", .Ders_8.Cikis.Saat, .Ders_8))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders9 Giriş", .Ders_9.Giris.Saat, .Ders_9))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders9 Öğretmen", .Ders_9.Ogretmen.Saat, .Ders_9))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders9 Çıkış", .Ders_9.Cikis.Saat, .Ders_9))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders10 Giriş", .Ders_10.Giris.Saat, .Ders_10))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders10 Öğretmen", .Ders_10.Ogretmen.Saat, .Ders_10))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders10 Çıkış", .Ders_10.Cikis.Saat, .Ders_10))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders11 Giriş", .Ders_11.Giris.Saat, .Ders_11))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders11 Öğretmen", .Ders_11.Ogretmen.Saat, .Ders_11))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders11 Çıkış", .Ders_11.Cikis.Saat, .Ders_11))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders12 Giriş", .Ders_12.Giris.Saat, .Ders_12))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders12 Öğretmen", .Ders_12.Ogretmen.Saat, .Ders_12))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders12 Çıkış", .Ders_12.Cikis.Saat, .Ders_12))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders13 Giriş", .Ders_13.Giris.Saat, .Ders_13))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders13 Öğretmen", .Ders_13.Ogretmen.Saat, .Ders_13))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders13 Çıkış", .Ders_13.Cikis.Saat, .Ders_13))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders14 Giriş", .Ders_14.Giris.Saat, .Ders_14))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders14 Öğretmen", .Ders_14.Ogretmen.Saat, .Ders_14))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders14 Çıkış", .Ders_14.Cikis.Saat, .Ders_14))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders15 Giriş", .Ders_15.Giris.Saat, .Ders_15))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders15 Öğretmen", .Ders_15.Ogretmen.Saat, .Ders_15))
            Cikti.Add(New MultiCalmaPlani("Sabahçı Ders15 Çıkış", .Ders_15.Cikis.Saat, .Ders_15))
        End With
        ' Afternoon rows follow the 45 morning rows, so index 45 is "Öğlenci Ders1 Giriş" and the
        ' last index is 89.
        With Oglenci_
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders1 Giriş", .Ders_1.Giris.Saat, .Ders_1))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders1 Öğretmen", .Ders_1.Ogretmen.Saat, .Ders_1))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders1 Çıkış", .Ders_1.Cikis.Saat, .Ders_1))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders2 Giriş", .Ders_2.Giris.Saat, .Ders_2))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders2 Öğretmen", .Ders_2.Ogretmen.Saat, .Ders_2))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders2 Çıkış", .Ders_2.Cikis.Saat, .Ders_2))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders3 Giriş", .Ders_3.Giris.Saat, .Ders_3))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders3 Öğretmen", .Ders_3.Ogretmen.Saat, .Ders_3))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders3 Çıkış", .Ders_3.Cikis.Saat, .Ders_3))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders4 Giriş", .Ders_4.Giris.Saat, .Ders_4))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders4 Öğretmen", .Ders_4.Ogretmen.Saat, .Ders_4))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders4 Çıkış", .Ders_4.Cikis.Saat, .Ders_4))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders5 Giriş", .Ders_5.Giris.Saat, .Ders_5))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders5 Öğretmen", .Ders_5.Ogretmen.Saat, .Ders_5))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders5 Çıkış", .Ders_5.Cikis.Saat, .Ders_5))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders6 Giriş", .Ders_6.Giris.Saat, .Ders_6))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders6 Öğretmen", .Ders_6.Ogretmen.Saat, .Ders_6))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders6 Çıkış", .Ders_6.Cikis.Saat, .Ders_6))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders7 Giriş", .Ders_7.Giris.Saat, .Ders_7))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders7 Öğretmen", .Ders_7.Ogretmen.Saat, .Ders_7))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders7 Çıkış", .Ders_7.Cikis.Saat, .Ders_7))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders8 Giriş", .Ders_8.Giris.Saat, .Ders_8))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders8 Öğretmen", .Ders_8.Ogretmen.Saat, .Ders_8))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders8 Çıkış", .Ders_8.Cikis.Saat, .Ders_8))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders9 Giriş", .Ders_9.Giris.Saat, .Ders_9))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders9 Öğretmen", .Ders_9.Ogretmen.Saat, .Ders_9))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders9 Çıkış", .Ders_9.Cikis.Saat, .Ders_9))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders10 Giriş", .Ders_10.Giris.Saat, .Ders_10))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders10 Öğretmen", .Ders_10.Ogretmen.Saat, .Ders_10))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders10 Çıkış", .Ders_10.Cikis.Saat, .Ders_10))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders11 Giriş", .Ders_11.Giris.Saat, .Ders_11))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders11 Öğretmen", .Ders_11.Ogretmen.Saat, .Ders_11))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders11 Çıkış", .Ders_11.Cikis.Saat, .Ders_11))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders12 Giriş", .Ders_12.Giris.Saat, .Ders_12))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders12 Öğretmen", .Ders_12.Ogretmen.Saat, .Ders_12))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders12 Çıkış", .Ders_12.Cikis.Saat, .Ders_12))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders13 Giriş", .Ders_13.Giris.Saat, .Ders_13))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders13 Öğretmen", .Ders_13.Ogretmen.Saat, .Ders_13))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders13 Çıkış", .Ders_13.Cikis.Saat, .Ders_13))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders14 Giriş", .Ders_14.Giris.Saat, .Ders_14))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders14 Öğretmen", .Ders_14.Ogretmen.Saat, .Ders_14))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders14 Çıkış", .Ders_14.Cikis.Saat, .Ders_14))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders15 Giriş", .Ders_15.Giris.Saat, .Ders_15))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders15 Öğretmen", .Ders_15.Ogretmen.Saat, .Ders_15))
            Cikti.Add(New MultiCalmaPlani("Öğlenci Ders15 Çıkış", .Ders_15.Cikis.Saat, .Ders_15))

        End With
        Return Cikti

    End Function
    ''' <summary>
    ''' Holds a track list kept in up to 51 keys, Muzik0 to Muzik50, under the given name. A default
    ''' instance, or one built from an empty name, has Nothing in both fields.
    ''' </summary>
    Structure ParcaListesi
        Private ListeAdi__ As String
        Public Liste As ArrayList
        Sub New(ByVal ListeAdi As String)
            ' With an empty name, both fields stay Nothing. Add then returns at once, and callers
            ' reading Liste get Nothing.
            If ListeAdi = "" Then Exit Sub
            ListeAdi__ = ListeAdi
            Liste = New ArrayList
            Dim Value As String
            ' 0 To 50 is inclusive, giving 51 slots. Empty slots are skipped, so the list is
            ' compacted: if only Muzik0 and Muzik5 hold values, Liste gets two items at indices 0
            ' and 1.
            For Sayfa As Integer = 0 To 50
                Value = mdlGlobal.iniOkuMuzik(ListeAdi__, "Muzik" & Sayfa, 0)
                If Value <> "" Then Liste.Add(Value)
            Next
        End Sub
        ''' <summary>
        ''' Appends in memory, then rewrites all 51 slots from Liste, which also closes any gaps
        ''' left on disk.
        ''' </summary>
        Sub Add(ByVal Veri)
            ' Guards the empty-name case, where Liste was never created.
            If ListeAdi__ Is Nothing Then Exit Sub
            Liste.Add(Veri)
            For Sayfa As Integer = 0 To 50
                ' Clears any filled slot first, so slots at or past Liste.Count end up empty. For
                ' example, if the disk held Muzik0 and Muzik5 and the list now has three items,
                ' Muzik0 to Muzik2 are written and Muzik5 is blanked.
                If mdlGlobal.iniOkuMuzik(ListeAdi__, "Muzik" & Sayfa, 0) <> "" Then
                    mdlGlobal.iniYazMuzik(ListeAdi__, "Muzik" & Sayfa, "")
                End If
                ' Items at index 51 or above remain in memory but are never written.
                If Sayfa > Liste.Count - 1 Then Continue For
                mdlGlobal.iniYazMuzik(ListeAdi__, "Muzik" & Sayfa, Liste(Sayfa))
            Next
        End Sub
    End Structure

    ''' <summary>
    ''' Mixes shift, owner and direction values in one enum. ZilSistemi uses Sabahci as the default
    ''' GirisTipi, and any GirisTipi other than Giris or Cikis adds no direction suffix.
    ''' </summary>
    Public Enum ZilTipi
        Sabahci
        Oglenci
        Haftasonu
        Ogrenci
        Ogretmen
        Giris
        Cikis
    End Enum

    ''' <summary>
    ''' Holds only six key strings, and each property hits the ini store on access. Any copy of this
    ''' struct, whether inside a Ders, a MultiCalmaPlani row or a shift field, therefore reads and
    ''' writes the same entries.
    ''' </summary>
    Structure ZilSistemi
#Region "String Okuma"
        Private ini_MuzikStr As String
        Private ini_Zilstr As String
        Private ini_Muzik_DurumuStr As String
        Private ini_Anons_DurumuStr As String
        Private ini_Saat As String
        Private ini_AnonsStr As String
        Sub New(ByVal Ders As Integer, ByVal DersTipi As ZilTipi, ByVal ZilTipi As ZilTipi, ByVal ExtraStr As String, Optional ByVal GirisTipi As ZilTipi = ZilTipi.Sabahci)
            Dim ZilSahibiStr As String = ""
            Dim ZilgeleceginYer As String = ""
            Dim Tarz As String = ""
            ' An owner other than Ogrenci or Ogretmen leaves this empty, which produces a double
            ' underscore such as "Sabahci_Ders_1__Zili".
            If ZilTipi = ZilTipi.Ogrenci Then ZilSahibiStr = "Ogrenci" Else If ZilTipi = ZilTipi.Ogretmen Then ZilSahibiStr = "Ogretmen"

            If GirisTipi <> ZilTipi.Sabahci Then
                If GirisTipi = ZilTipi.Giris Then
                    ZilgeleceginYer = "_Giris"
                ElseIf GirisTipi = ZilTipi.Cikis Then
                    ZilgeleceginYer = "_Cikis"
                End If
            End If

            ' A DersTipi that is not one of the three shifts leaves Tarz empty, so the key starts
            ' with "_Ders_".
            If DersTipi = ZilTipi.Sabahci Then
                Tarz = "Sabahci"
            ElseIf DersTipi = ZilTipi.Oglenci Then
                Tarz = "Oglenci"
            ElseIf DersTipi = ZilTipi.Haftasonu Then
                Tarz = "Haftasonu"
            End If

            ' All six keys are ini_Zilstr plus a suffix; ini_Zilstr alone holds the bell's own
            ' value.
            ini_MuzikStr = Tarz & "_Ders_" & Ders & "_" & ZilSahibiStr & "_Zili" & ZilgeleceginYer & "_Muzik"
            ini_Zilstr = Tarz & "_Ders_" & Ders & "_" & ZilSahibiStr & "_Zili" & ZilgeleceginYer
            ini_Muzik_DurumuStr = Tarz & "_Ders_" & Ders & "_" & ZilSahibiStr & "_Zili" & ZilgeleceginYer & "_Muzik_Durumu"
            ini_Anons_DurumuStr = Tarz & "_Ders_" & Ders & "_" & ZilSahibiStr & "_Zili" & ZilgeleceginYer & "_Anons_Durumu"
            ini_Saat = Tarz & "_Ders_" & Ders & "_" & ZilSahibiStr & "_Zili" & ZilgeleceginYer & "_Saat"
            ini_AnonsStr = Tarz & "_Ders_" & Ders & "_" & ZilSahibiStr & "_Zili" & ZilgeleceginYer & "_Anons"

        End Sub
#End Region
        Property Saat() As String
            Get
                ' Read fresh on every get. The Object returned by iniOku is converted to String
                ' implicitly.
                Saat = iniOku(ini_Saat, 0)
            End Get
            Set(ByVal value As String)
                ' Because only the key is stored, setting this on any copy of the bell writes the
                ' shared entry.
                iniKaydet(ini_Saat, value)
            End Set
        End Property
        Property Zil() As String
            Get
                Zil = iniOku(ini_Zilstr, 0)
            End Get
            Set(ByVal value As String)
                iniKaydet(ini_Zilstr, value)
            End Set
        End Property
        ReadOnly Property Muzik() As ParcaListesi
            Get
                ' The text stored under the bell's music key is passed to ParcaListesi as a list
                ' name, whose Muzik0 to Muzik50 slots are then read. An empty value gives a list
                ' whose Liste is Nothing. Each read builds a new ArrayList, so an earlier result
                ' does not see items later added through another one, although the ini store does.
                Dim Veri As New ParcaListesi(mdlGlobal.iniOkuMuzik(ListeAdi_, ini_MuzikStr, 0))
                Return Veri
            End Get
        End Property
        Property MuzikAdi_() As String
            Get
                ' Reads the same key whose value Muzik uses as a list name.
                Return iniOku(ini_MuzikStr, 0)
            End Get
            Set(ByVal value As String)
                iniKaydet(ini_MuzikStr, value)
            End Set
        End Property

        Property Anons_() As String
            Get
                Return iniOku(ini_AnonsStr, 0)
            End Get
            Set(ByVal value As String)
                iniKaydet(ini_AnonsStr, value)
            End Set
        End Property

        Sub iniKaydet(ByVal Anahtar As String, ByVal Deger As String)
            ' Uses the shared list name as it stands at call time.
            iniYazMuzik(ClsCalmaListesi.ListeAdi_, Anahtar, Deger)
        End Sub
        ''' <summary>
        ''' With no As clause this returns Object, and each getter relies on late-bound conversion
        ''' to its property type.
        ''' </summary>
        Function iniOku(ByVal Anahtar As String, ByVal VeriTipi As Fixed.IniValueType)
            Return iniOkuMuzik(ClsCalmaListesi.ListeAdi_, Anahtar, VeriTipi)
        End Function
    End Structure
    Structure ListeCalismaYontemi

        ''' <summary>
        ''' Any stored text other than exactly "Sürekli" or "Tarih", including an empty or missing
        ''' value, reads as Surekli.
        ''' </summary>
        Property CalismaTipi() As CalimaTipi
            Get
                Dim Veri As String = iniOku("Liste_Calisma_Tipi", 0)
                If Veri = "Sürekli" Then
                    Return CalimaTipi.Surekli
                ElseIf Veri = "Tarih" Then
                    Return CalimaTipi.Tarih
                Else
                    Return CalimaTipi.Surekli
                End If
            End Get
            Set(ByVal value As CalimaTipi)
                ' Writes the same two strings the getter compares, so changing one side alone
                ' breaks the round trip. A value that is neither member writes nothing.
                If value = CalimaTipi.Surekli Then
                    iniKaydet("Liste_Calisma_Tipi", "Sürekli")
                ElseIf value = CalimaTipi.Tarih Then
                    iniKaydet("Liste_Calisma_Tipi", "Tarih")
                End If
            End Set
        End Property

        Property Tarih_Basla() As Date
            Get
                Return iniOku("Liste_Calisma_Zamani_Baslangic", 4)
            End Get
            Set(ByVal value As Date)
                ' The Date goes into a String parameter through Visual Basic's implicit
                ' Date-to-String conversion, and the getter converts the stored text back to Date.
                iniKaydet("Liste_Calisma_Zamani_Baslangic", value)
            End Set
        End Property

        Property Tarih_Bitis() As Date
            Get
                Return iniOku("Liste_Calisma_Zamani_Bitis", 4)
            End Get
            Set(ByVal value As Date)
                iniKaydet("Liste_Calisma_Zamani_Bitis", value)
            End Set
        End Property
#Region "ini"
        Sub iniKaydet(ByVal Anahtar As String, ByVal Deger As String)
            iniYazMuzik(ListeAdi_, Anahtar, Deger)
        End Sub
        Function iniOku(ByVal Anahtar As String, ByVal VeriTipi As Fixed.IniValueType)
            Return iniOkuMuzik(ListeAdi_, Anahtar, VeriTipi)
        End Function
#End Region
        ''' <summary>
        ''' Tarih is 0, the enum's default value, but the getter falls back to Surekli, so a list
        ''' that was never set reads as Surekli.
        ''' </summary>
        Public Enum CalimaTipi
            Tarih
            Surekli
        End Enum
    End Structure

    ''' <summary>
    ''' Each property wraps one fixed key under the current ListeAdi_. Nothing is held in the
    ''' struct, so all instances see the same values.
    ''' </summary>
    Structure ListelAyarlar
        Property DersSesSeviyesi() As String
            Get
                Return iniOku("DersSesSeviyesi", 8)
            End Get
            Set(ByVal value As String)
                iniKaydet("DersSesSeviyesi", value)
            End Set
        End Property
        Property TenefusSesSeviyesi() As String
            Get
                Return iniOku("TenefusSesSeviyesi", 8)
            End Get
            Set(ByVal value As String)
                iniKaydet("TenefusSesSeviyesi", value)
            End Set
        End Property
        Property Sil() As String
            Get
                Return iniOku("Sil", 0)
            End Get
            Set(ByVal value As String)
                iniKaydet("Sil", value)
            End Set
        End Property
        Property ListeAdi() As String
            Get
                Return iniOku("ListeAdi", 0)
            End Get
            Set(ByVal value As String)
                iniKaydet("ListeAdi", value)
            End Set
        End Property
        Property Etiket() As String
            Get
                Return iniOku("Etiket", 0)
            End Get
            Set(ByVal value As String)
                iniKaydet("Etiket", value)
            End Set
        End Property
        Property CalmaTipi() As String
            Get
                Return iniOku("CalmaTipi", 0)
            End Get
            Set(ByVal value As String)
                iniKaydet("CalmaTipi", value)
            End Set
        End Property
        Property CalmaZamani() As String
            Get
                Return iniOku("CalmaZamani", 0)
            End Get
            Set(ByVal value As String)
                iniKaydet("CalmaZamani", value)
            End Set
        End Property
        Property Muzik_Yayini() As Boolean
            Get
                Return iniOku("Muzik_Yayini", 1)
            End Get
            Set(ByVal value As Boolean)
                ' The Boolean becomes "True" or "False" text through implicit conversion, and the
                ' getter converts it back to Boolean.
                iniKaydet("Muzik_Yayini", value)
            End Set
        End Property
        Property Anons_Yayini() As Boolean
            Get
                Return iniOku("Anons_Yayini", 1)
            End Get
            Set(ByVal value As Boolean)
                iniKaydet("Anons_Yayini", value)
            End Set
        End Property
        Property Genel_Ses_Seviyesi() As Integer
            Get
                Return iniOku("Genel_Ses_Seviyesi", 8)
            End Get
            Set(ByVal value As Integer)
                ' The Integer is converted to text for the String parameter, and the getter
                ' converts the stored Object back to Integer.
                iniKaydet("Genel_Ses_Seviyesi", value)
            End Set
        End Property
        Property Genel_Anons_Seviyesi() As Integer
            Get
                Return iniOku("Genel_Anons_Seviyesi", 8)
            End Get
            Set(ByVal value As Integer)
                iniKaydet("Genel_Anons_Seviyesi", value)
            End Set
        End Property
        Property Sabit_Siren_Ses_Seviye() As Integer
            Get
                Return iniOku("Sabit_Siren_Ses_Seviye", 8)
            End Get
            Set(ByVal value As Integer)
                iniKaydet("Sabit_Siren_Ses_Seviye", value)
            End Set
        End Property
        Property Sabit_Saygi_Durusu_Ses_Seviye() As Integer
            Get
                Return iniOku("Sabit_Saygi_Durusu_Ses_Seviye", 8)
            End Get
            Set(ByVal value As Integer)
                iniKaydet("Sabit_Saygi_Durusu_Ses_Seviye", value)
            End Set
        End Property
        Property Sabit_istilal_Marsi_Ses_Seviye() As Integer
            Get
                Return iniOku("Sabit_istilal_Marsi_Ses_Seviye", 8)
            End Get
            Set(ByVal value As Integer)
                iniKaydet("Sabit_istilal_Marsi_Ses_Seviye", value)
            End Set
        End Property
        Property Sabit_Siren_Muzik() As String
            Get
                Return iniOku("Sabit_Siren_Muzik", 0)
            End Get
            Set(ByVal value As String)
                iniKaydet("Sabit_Siren_Muzik", value)
            End Set
        End Property
        Property Sabit_Saygi_Durusu_Muzik() As String
            Get
                Return iniOku("Sabit_Saygi_Durusu_Muzik", 0)
            End Get
            Set(ByVal value As String)
                iniKaydet("Sabit_Saygi_Durusu_Muzik", value)
            End Set
        End Property
        Property Sabit_istilal_Marsi_Muzik() As String
            Get
                Return iniOku("Sabit_istilal_Marsi_Muzik", 0)
            End Get
            Set(ByVal value As String)
                iniKaydet("Sabit_istilal_Marsi_Muzik", value)
            End Set
        End Property
        ''' <summary>
        ''' Carries no data of its own; its properties go to the ini store under ListeAdi_, so the
        ''' default value is usable as is.
        ''' </summary>
        Public Liste_Calisma_Sistemi As ListeCalismaYontemi
#Region "ini"
        Sub iniKaydet(ByVal Anahtar As String, ByVal Deger As String)
            iniYazMuzik(ListeAdi_, Anahtar, Deger)
        End Sub
        Function iniOku(ByVal Anahtar As String, ByVal VeriTipi As Fixed.IniValueType)
            Return iniOkuMuzik(ListeAdi_, Anahtar, VeriTipi)
        End Function
#End Region
    End Structure
#Region "Listeler"
    ''' <summary>
    ''' One row of the flattened plan built by CalmaPlaniUpdate: a label, a time taken when the row
    ''' was made, and a copy of its lesson.
    ''' </summary>
    Public Class MultiCalmaPlani
        Public Saat As String
        Public Ad As String
        Public Ders As Ders
        Sub New(ByVal Ad_ As String, ByVal Saat_ As String, ByVal Ders_ As Ders)
            Saat = Saat_
            Ders = Ders_
            Ad = Ad_
        End Sub
        Overrides Function ToString() As String
            ' Returns the time rather than Ad, so anything that shows the row as text shows its
            ' time.
            ToString = Saat
        End Function
    End Class

    ''' <summary>
    ''' A default Ders has bells with Nothing keys; only lessons filled by DersleriKur have usable
    ''' keys.
    ''' </summary>
    Structure Ders
        Public Giris As ZilSistemi
        Public Cikis As ZilSistemi
        Public Ogretmen As ZilSistemi
    End Structure

    ''' <summary>
    ''' DersleriKur fills all 24 fields, and each name must stay "Ders_" plus a number.
    ''' CalmaPlaniUpdate does not read this shift.
    ''' </summary>
    Structure Haftasonu
        Public Ders_1 As Ders
        Public Ders_2 As Ders
        Public Ders_3 As Ders
        Public Ders_4 As Ders
        Public Ders_5 As Ders
        Public Ders_6 As Ders
        Public Ders_7 As Ders
        Public Ders_8 As Ders
        Public Ders_9 As Ders
        Public Ders_10 As Ders
        Public Ders_11 As Ders
        Public Ders_12 As Ders
        Public Ders_13 As Ders
        Public Ders_14 As Ders
        Public Ders_15 As Ders
        Public Ders_16 As Ders
        Public Ders_17 As Ders
        Public Ders_18 As Ders
        Public Ders_19 As Ders
        Public Ders_20 As Ders
        Public Ders_21 As Ders
        Public Ders_22 As Ders
        Public Ders_23 As Ders
        Public Ders_24 As Ders
    End Structure

    ''' <summary>
    ''' Only Ders_1 to Ders_15 appear in CalmaPlaniUpdate. Ders_16 to Ders_24 are filled but not
    ''' listed there.
    ''' </summary>
    Structure Oglenci
        Public Ders_1 As Ders
        Public Ders_2 As Ders
        Public Ders_3 As Ders
        Public Ders_4 As Ders
        Public Ders_5 As Ders
        Public Ders_6 As Ders
        Public Ders_7 As Ders
        Public Ders_8 As Ders
        Public Ders_9 As Ders
        Public Ders_10 As Ders
        Public Ders_11 As Ders
        Public Ders_12 As Ders
        Public Ders_13 As Ders
        Public Ders_14 As Ders
        Public Ders_15 As Ders
        Public Ders_16 As Ders
        Public Ders_17 As Ders
        Public Ders_18 As Ders
        Public Ders_19 As Ders
        Public Ders_20 As Ders
        Public Ders_21 As Ders
        Public Ders_22 As Ders
        Public Ders_23 As Ders
        Public Ders_24 As Ders
    End Structure

    ''' <summary>
    ''' Same layout as Oglenci, and rows for Ders_1 to Ders_15 come first in CalmaPlaniUpdate's
    ''' output.
    ''' </summary>
    Structure Sabahci
        Public Ders_1 As Ders
        Public Ders_2 As Ders
        Public Ders_3 As Ders
        Public Ders_4 As Ders
        Public Ders_5 As Ders
        Public Ders_6 As Ders
        Public Ders_7 As Ders
        Public Ders_8 As Ders
        Public Ders_9 As Ders
        Public Ders_10 As Ders
        Public Ders_11 As Ders
        Public Ders_12 As Ders
        Public Ders_13 As Ders
        Public Ders_14 As Ders
        Public Ders_15 As Ders
        Public Ders_16 As Ders
        Public Ders_17 As Ders
        Public Ders_18 As Ders
        Public Ders_19 As Ders
        Public Ders_20 As Ders
        Public Ders_21 As Ders
        Public Ders_22 As Ders
        Public Ders_23 As Ders
        Public Ders_24 As Ders
    End Structure


#End Region

End Class
