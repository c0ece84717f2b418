Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the program's folder, its files, the default FrmMDI, and a way to answer
''' the message boxes that the program's handlers open.
''' </summary>
Public Module Yardimci
    Public ReadOnly Klasor As String = Application.StartupPath
    Public ReadOnly MuzikIni As String = Path.Combine(Klasor, "Muzik.ini")
    ''' <summary>The last exception a handler let escape onto the UI thread.</summary>
    Public Hata As Exception

    Sub New()
        AddHandler Application.ThreadException, Sub(s, e) Hata = e.Exception
    End Sub

    ''' <summary>Muzik.ini with one program, Program_0, played on today's weekday, plus extra lines.</summary>
    Public Function BugunkuProgram(ByVal ParamArray satirlar As String()) As String
        Return "[Genel_Ayarlar]" & vbLf & "Son_Liste=0" & vbLf & "[Program_0]" & vbLf & "Sil=0" & vbLf & "ListeAdi=Program 0" & vbLf &
            "Etiket=Sabah" & vbLf & "CalmaTipi=Gün" & vbLf & "CalmaZamani=" & Date.Now.ToString("dddd") & vbLf & String.Join(vbLf, satirlar) & vbLf
    End Function

    Public Function Ana() As JalreRix.FrmMDI
        Return JalreRix.My.MyProject.Forms.FrmMDI
    End Function

    ''' <summary>Writes Muzik.ini and shows the main window, whose Load picks today's program.</summary>
    Public Sub Baslat(ByVal ini As String)
        Temizle()
        Hata = Nothing
        File.WriteAllText(MuzikIni, ini)
        Yukle()
    End Sub

    ''' <summary>Shows the main window, and raises its Load again once it has been loaded: the program's start, run on the one default instance.</summary>
    Public Sub Yukle()
        Dim yuklendi = Ana.IsHandleCreated
        Ana.Show()
        If yuklendi Then GetType(Form).GetMethod("OnLoad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Ana, {EventArgs.Empty})
        Pompala(50)
    End Sub

    ''' <summary>Removes everything the program wrote next to itself.</summary>
    Public Sub Temizle()
        JalreRix.mdlGlobal.MuzikDurdur()
        ' The three sound buttons are toggles; a test starts with all three off.
        For Each bayrak In {"ManuelZil", "IstiklalMarsi", "SaygiDurusu"}
            GetType(JalreRix.FrmMDI).GetField(bayrak, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Ana, False)
        Next
        For Each f In {"Muzik.ini", "JalreRix.ini", "LogDosyası.txt", "Versiyon.txt"}
            File.Delete(Path.Combine(Klasor, f))
        Next
        If Directory.Exists(Path.Combine(Klasor, "Müzikler")) Then Directory.Delete(Path.Combine(Klasor, "Müzikler"), True)
    End Sub

    Public Sub Pompala(ByVal ms As Integer)
        Dim sw = Stopwatch.StartNew()
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While sw.ElapsedMilliseconds < ms
    End Sub

    ''' <summary>Runs the action; the first modal window it opens is answered with the button text given.</summary>
    Public Function Diyalog(ByVal islem As Action, Optional ByVal cevap As String = Nothing) As String
        Dim metin As String = Nothing
        Modal(Of Form)(islem, Sub(f)
                                  Dim kontroller = Alt(f)
                                  metin = PencereMetni(f)
                                  Dim b = kontroller.OfType(Of Button)().FirstOrDefault(Function(x) cevap IsNot Nothing AndAlso x.Text.Replace("&", "") = cevap)
                                  If b IsNot Nothing Then b.PerformClick() Else f.Close()
                              End Sub)
        Return metin
    End Function

    ''' <summary>Runs the action; the first modal T it opens is handed to cevap.</summary>
    Public Sub Modal(Of T As Form)(ByVal islem As Action, ByVal cevap As Action(Of T))
        Dim zaman As New Timer With {.Interval = 50}
        AddHandler zaman.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Modal AndAlso x.Visible)
                                   If f IsNot Nothing Then
                                       zaman.Stop()
                                       cevap(f)
                                   End If
                               End Sub
        zaman.Start()
        islem()
        zaman.Stop()
    End Sub

    ''' <summary>Every control inside c, at any depth.</summary>
    Public Function Alt(ByVal c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each x As Control In c.Controls
            l.Add(x)
            l.AddRange(Alt(x))
        Next
        Return l
    End Function

    ''' <summary>A window's texts and those of every control in it, joined by "|".</summary>
    Public Function PencereMetni(ByVal f As Form) As String
        Return String.Join("|", Metinler(f).Concat(Alt(f).SelectMany(AddressOf Metinler)))
    End Function

    ''' <summary>A control's text, and the private strings a message box draws its message from.</summary>
    Private Function Metinler(ByVal c As Control) As IEnumerable(Of String)
        Dim l As New List(Of String) From {c.Text}
        For Each a In c.GetType.GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If a.FieldType Is GetType(String) Then l.Add(CStr(a.GetValue(c)))
        Next
        Return l
    End Function

    ''' <summary>A silent 16-bit mono WAV of the given length.</summary>
    Public Sub Wav(ByVal yol As String, ByVal saniye As Double)
        Directory.CreateDirectory(Path.GetDirectoryName(yol))
        Dim veri As Integer = CInt(8000 * saniye) * 2
        Using w As New BinaryWriter(File.Create(yol))
            w.Write(Text.Encoding.ASCII.GetBytes("RIFF")) : w.Write(36 + veri) : w.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(16000) : w.Write(CShort(2)) : w.Write(CShort(16))
            w.Write(Text.Encoding.ASCII.GetBytes("data")) : w.Write(veri) : w.Write(New Byte(veri - 1) {})
        End Using
    End Sub
End Module
