' Wraps a DirectX AudioVideoPlayback Audio object to play one file at a time and reports playback
' progress to listeners. MuzikCal disposes any previous Audio, opens the file, seeks and plays it.
' The Starting event then enables the timer, and each Timer tick fills Pozisyon_ and raises
' Posizyon. The Ending event runs MuzikBitti, which stops the timer, mutes wave output and raises
' a final Posizyon; MuzikDurdur does the same reporting on a manual stop. Positions travel as
' seconds times 10,000,000, the same unit SeekCurrentPosition takes.
#Region "Imports"
Imports Microsoft.DirectX.AudioVideoPlayback
#End Region
Public Class Muzik

#Region "Win32 APIs"
    ''' <summary>
    ''' Volüm sistemde sorun yapmasın diye :)
    ''' </summary>
    ''' <param name="hwo"></param>
    ''' <param name="dwVolume"></param>
    ''' <returns></returns>
    ''' <remarks>Api Call</remarks>
    Public Declare Function waveOutSetVolume Lib "winmm.dll" (ByVal hwo As IntPtr, ByVal dwVolume As UInteger) As Integer
#End Region

#Region "Fields"
    Private ClsFix As New MedkaFixed.Fixed
    Public Ses As Audio
    Private WithEvents Timer As New Timer
    Public Pozisyon_ As Pozisyon
    Public Event Posizyon(ByVal p As Pozisyon)
    Private AktifDosya As String

#End Region

    ''' <summary>
    ''' Convert.ToInt32 rounds to the nearest second, so 125.4 prints as 00:02:05.
    ''' </summary>
    Private Function DoubleToTimeString(ByVal double_ As Double) As String
        Dim t As New TimeSpan(0, 0, 0, Convert.ToInt32(double_))
        Return t.ToString
    End Function

    Private Sub Timer_Tick() Handles Timer.Tick
        ' Seconds become 100-nanosecond units, so 90 s is 900,000,000; the listener divides by
        ' 1E+07 again.
        Pozisyon_.Pozisyon_Double = ClsFix.ToLong(Ses.CurrentPosition) * 10000000L
        Pozisyon_.Pozisyon_String = DoubleToTimeString(Ses.CurrentPosition)

        Pozisyon_.Uzunluk = Math.Floor(Ses.Duration)
        Pozisyon_.AktifDosya = AktifDosya
        RaiseEvent Posizyon(Pozisyon_)

        If Not Ses.Playing Then
            JalreRix.KalanZaman.Text = ""
        End If
    End Sub

    Public Sub MuzikBitti()
        Ses.Stop()
        Timer.Enabled = False
        Dim volumeValue As Integer = 0
        ' Puts the same level in the low (left) and high (right) words; 0 silences both wave-out
        ' channels once the track ends.
        Dim newVolume As UInteger = CType(volumeValue And &HFFFFI, UInteger) Or (CType(volumeValue, UInteger) << 16)
        waveOutSetVolume(IntPtr.Zero, newVolume)
        MuzikCaliyorMu = False
        JalreRix.HizliButonlariResetle()
        MdlAutoPlayList_.PlayAnonsYurut()

        Pozisyon_.Pozisyon_Double = ClsFix.ToLong(Ses.CurrentPosition) * 10000000L
        Pozisyon_.Pozisyon_String = ""

        Pozisyon_.Uzunluk = Math.Floor(Ses.Duration)
        Pozisyon_.AktifDosya = AktifDosya
        RaiseEvent Posizyon(Pozisyon_)
        JalreRix.KalanZaman.Text = ""
    End Sub
    Public Structure Pozisyon


        Public Sub New(ByVal deger As Double)
            Me.Pozisyon_Double = 0
            Me.Pozisyon_String = "00:00:00"
            Me.Uzunluk = 0
            Me.AktifDosya = ""
        End Sub

        Public Pozisyon_String As String
        Public Pozisyon_Double As Double
        Public Uzunluk As Double
        Public AktifDosya As String
    End Structure

    Private Sub MuzikBasladi()
        Timer.Enabled = True
        Dim volumeValue As Integer = 65530
        ' 65530 in each half brings both channels back near full output when playback starts.
        Dim newVolume As UInteger = CType(volumeValue And &HFFFFI, UInteger) Or (CType(volumeValue, UInteger) << 16)
        waveOutSetVolume(IntPtr.Zero, newVolume)
    End Sub

    Public Sub MuzikUcur()
        On Error Resume Next
    End Sub
    ''' <summary>
    ''' Throws before the current track is touched, so a missing file leaves any playing Audio
    ''' running.
    ''' </summary>
    Public Sub MuzikCal(ByVal DosyaAdi As String, ByVal Pozisyon As Double, ByRef MuzikCaliyor As Boolean)
        If Not IO.File.Exists(DosyaAdi) Then
            Throw New Exception("Dosya Bulunamadı. Silinmiş Olabilir.")
        End If
        Try
            If Not Ses Is Nothing Then
                If Ses.Playing Then
                    Ses.Stop()
                End If
                AktifDosya = ""
                ' Disposing the old Audio before creating the next keeps one instance, and its
                ' Ending/Starting handlers, live at a time.
                Ses.Dispose()
            End If

            MuzikUcur()
            Ses = New Audio(DosyaAdi)
            Ses.SeekCurrentPosition(Convert.ToDouble(Pozisyon) * 10000000, SeekPositionFlags.AbsolutePositioning)


            AddHandler Ses.Ending, AddressOf MuzikBitti
            AddHandler Ses.Starting, AddressOf MuzikBasladi
            Ses.Play()
            MuzikCaliyor = True
            Dim DosyaBilgileri As New IO.FileInfo(DosyaAdi)
            AktifDosya = DosyaBilgileri.Name

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub MuzikPozisonunuAyarla(ByVal Pozisyon As Double)
        If Ses Is Nothing Then
            Exit Sub
        End If
        Ses.SeekCurrentPosition(Convert.ToDouble(Pozisyon) * 10000000, SeekPositionFlags.AbsolutePositioning)
    End Sub

    Public Sub SesAyarla(ByVal Duzey As Integer)
        If Not Ses Is Nothing Then
            ' Maps 0–100 onto the attenuation scale: 100 gives 0, 50 gives -2500, and 0 gives
            ' -5000, which is then pushed to -10000, the library's silent floor.
            Ses.Volume = (((5000 - (Duzey * 50)) * -1))
            If Ses.Volume = -5000 Then
                Ses.Volume = -10000
            End If
        End If
    End Sub

    Public Sub MuzikDurdur()
        ' Errors, such as stopping before anything has played, are swallowed.
        Try

            Ses.Stop()
            JalreRix.MuzikCaliyorMu = False
            Pozisyon_.Pozisyon_Double = ClsFix.ToLong(Ses.CurrentPosition) * 10000000L
            Pozisyon_.Pozisyon_String = ""
            Pozisyon_.Uzunluk = Math.Floor(Ses.Duration)
            Pozisyon_.AktifDosya = AktifDosya
            RaiseEvent Posizyon(Pozisyon_)
            JalreRix.KalanZaman.Text = ""
        Catch ex As Exception
        End Try
    End Sub

End Class
