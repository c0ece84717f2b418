' Stand-in for Microsoft.DirectX.AudioVideoPlayback (a sound device these machines lack): it plays
' no sound, but keeps real time. Duration comes from the file itself (a WAV header, or an MP3's
' first frame header and the file size); the position advances while playing, and Ending is
' raised on the UI thread when it reaches Duration (never on Stop).
Public Enum SeekPositionFlags
    AbsolutePositioning = 1
End Enum

Public Class Audio
    Implements IDisposable
    Public Event Starting As EventHandler
    Public Event Ending As EventHandler

    Private ReadOnly Uzunluk As Double
    Private Baslangic As Double
    Private ReadOnly Sayac As New Diagnostics.Stopwatch
    Private WithEvents Bitis As New Windows.Forms.Timer With {.Interval = 50}

    Public Property Volume As Integer

    Public Sub New(ByVal file As String)
        Dim b As Byte() = IO.File.ReadAllBytes(file)
        If b.Length >= 12 AndAlso Text.Encoding.ASCII.GetString(b, 0, 4) = "RIFF" Then
            Uzunluk = WavSuresi(b)
        Else
            Uzunluk = Mp3Suresi(b)
        End If
    End Sub

    Private Shared Function WavSuresi(ByVal b As Byte()) As Double
        Dim byteRate As Integer = 0
        Dim i As Integer = 12
        Do While i + 8 <= b.Length
            Dim ad As String = Text.Encoding.ASCII.GetString(b, i, 4)
            Dim boy As Integer = BitConverter.ToInt32(b, i + 4)
            If ad = "fmt " Then byteRate = BitConverter.ToInt32(b, i + 16)
            If ad = "data" AndAlso byteRate > 0 Then Return Math.Min(boy, b.Length - i - 8) / byteRate
            i += 8 + boy + (boy And 1)
        Loop
        Throw New IO.InvalidDataException("Not a playable WAV file.")
    End Function

    Private Shared Function Mp3Suresi(ByVal b As Byte()) As Double
        Dim i As Integer = 0
        ' An ID3v2 tag: its size is stored in four 7-bit bytes.
        If b.Length > 10 AndAlso Text.Encoding.ASCII.GetString(b, 0, 3) = "ID3" Then
            i = 10 + (b(6) << 21 Or b(7) << 14 Or b(8) << 7 Or b(9))
        End If
        Dim mpeg1Bitrates As Integer() = {0, 32, 40, 48, 56, 64, 80, 96, 112, 128, 160, 192, 224, 256, 320}
        Dim mpeg2Bitrates As Integer() = {0, 8, 16, 24, 32, 40, 48, 56, 64, 80, 96, 112, 128, 144, 160}
        Do While i + 4 <= b.Length
            If b(i) = &HFF AndAlso (b(i + 1) And &HE6) = &HE2 Then
                Dim mpeg1 As Boolean = (b(i + 1) And &H18) = &H18
                Dim index As Integer = b(i + 2) >> 4
                If index > 0 AndAlso index < 15 Then
                    Dim kbps As Integer = If(mpeg1, mpeg1Bitrates(index), mpeg2Bitrates(index))
                    Return (b.Length - i) * 8.0 / (kbps * 1000)
                End If
            End If
            i += 1
        Loop
        Throw New IO.InvalidDataException("Not a playable MP3 file.")
    End Function

    Public ReadOnly Property Duration As Double
        Get
            Return Uzunluk
        End Get
    End Property

    Public ReadOnly Property Playing As Boolean
        Get
            Return Sayac.IsRunning
        End Get
    End Property

    Public ReadOnly Property CurrentPosition As Double
        Get
            Return Math.Min(Uzunluk, Baslangic + Sayac.Elapsed.TotalSeconds)
        End Get
    End Property

    ''' <summary>The time is in 100-nanosecond units.</summary>
    Public Sub SeekCurrentPosition(ByVal time As Double, ByVal flags As SeekPositionFlags)
        ' flags is ignored here and time is always taken as absolute, and this enum has only
        ' AbsolutePositioning, whereas the library's SeekPositionFlags also offers relative
        ' positioning.
        Baslangic = Math.Max(0, Math.Min(Uzunluk, time / 10000000.0))
        If Sayac.IsRunning Then Sayac.Restart() Else Sayac.Reset()
    End Sub

    Public Sub Play()
        Sayac.Start()
        Bitis.Start()
        RaiseEvent Starting(Me, EventArgs.Empty)
    End Sub

    Public Sub [Stop]()
        Bitis.Stop()
        Baslangic = CurrentPosition
        Sayac.Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        [Stop]()
        Bitis.Dispose()
    End Sub

    Private Sub Bitis_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Bitis.Tick
        If CurrentPosition < Uzunluk Then Exit Sub
        Bitis.Stop()
        Sayac.Reset()
        Baslangic = Uzunluk
        RaiseEvent Ending(Me, EventArgs.Empty)
    End Sub
End Class
