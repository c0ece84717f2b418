' Stand-in for the outside MedkaFixed utility library: only the members the program calls,
' written from its callers. INI files are plain UTF-8 "[section]" / "key=value" text.
Public Class Fixed

    ''' <summary>The numbers fit the literals the callers pass: 0 text, 1 Boolean, 4 Date, 8 numbers.</summary>
    Public Enum IniValueType
        Text = 0
        [String] = 0
        [Boolean] = 1
        [Integer] = 8
        INT = 8
        icInt = 8
    End Enum

    Public Sub New()
    End Sub

    ''' <summary>The key is only accepted; nothing checks it.</summary>
    Public Sub New(ByVal key As String)
    End Sub

    Private Shared Function Satirlar(ByVal file As String) As List(Of String)
        If Not IO.File.Exists(file) Then Return New List(Of String)
        Return New List(Of String)(IO.File.ReadAllLines(file, Text.Encoding.UTF8))
    End Function

    ''' <summary>Index of the section's header line, or -1.</summary>
    Private Shared Function BolumBul(ByVal lines As List(Of String), ByVal section As String) As Integer
        Return lines.FindIndex(Function(l) String.Equals(l.Trim(), "[" & section & "]", StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>Index of the key's line inside the section starting at header, or -1.</summary>
    Private Shared Function AnahtarBul(ByVal lines As List(Of String), ByVal header As Integer, ByVal key As String) As Integer
        For i As Integer = header + 1 To lines.Count - 1
            If lines(i).TrimStart().StartsWith("[") Then Exit For
            Dim esit As Integer = lines(i).IndexOf("="c)
            If esit > 0 AndAlso String.Equals(lines(i).Substring(0, esit).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    Public Function iniOku(ByVal file As String, ByVal section As String, ByVal key As String, ByVal type As IniValueType) As Object
        Dim lines = Satirlar(file)
        Dim deger As String = ""
        Dim header As Integer = BolumBul(lines, section)
        If header >= 0 Then
            Dim satir As Integer = AnahtarBul(lines, header, key)
            If satir >= 0 Then deger = lines(satir).Substring(lines(satir).IndexOf("="c) + 1).Trim()
        End If
        Select Case CInt(type)
            Case 0
                Return deger
            Case 1
                Dim b As Boolean
                If Boolean.TryParse(deger, b) Then Return b
                Return ToInt(deger) <> 0
            Case 4
                Dim d As Date
                Date.TryParse(deger, d)
                Return d
            Case Else
                Return ToInt(deger)
        End Select
    End Function

    Public Sub iniYaz(ByVal file As String, ByVal section As String, ByVal key As String, ByVal value As Object)
        Dim lines = Satirlar(file)
        Dim satir As String = key & "=" & CStr(value)
        Dim header As Integer = BolumBul(lines, section)
        If header < 0 Then
            lines.Add("[" & section & "]")
            lines.Add(satir)
        Else
            Dim mevcut As Integer = AnahtarBul(lines, header, key)
            If mevcut >= 0 Then
                lines(mevcut) = satir
            Else
                Dim son As Integer = header + 1
                Do While son < lines.Count AndAlso Not lines(son).TrimStart().StartsWith("[")
                    son += 1
                Loop
                Do While son > header + 1 AndAlso lines(son - 1).Trim() = ""
                    son -= 1
                Loop
                lines.Insert(son, satir)
            End If
        End If
        IO.File.WriteAllLines(file, lines, New Text.UTF8Encoding(False))
    End Sub

    ''' <summary>Removes the whole section with its keys.</summary>
    Public Sub iniSil(ByVal file As String, ByVal section As String)
        Dim lines = Satirlar(file)
        Dim header As Integer = BolumBul(lines, section)
        If header < 0 Then Exit Sub
        Dim son As Integer = header + 1
        Do While son < lines.Count AndAlso Not lines(son).TrimStart().StartsWith("[")
            son += 1
        Loop
        lines.RemoveRange(header, son - header)
        IO.File.WriteAllLines(file, lines, New Text.UTF8Encoding(False))
    End Sub

    Public Function ToInt(ByVal value As Object) As Integer
        Return CInt(ToDouble(value))
    End Function

    Public Function ToLong(ByVal value As Object) As Long
        Return CLng(ToDouble(value))
    End Function

    Public Function ToDouble(ByVal value As Object) As Double
        Dim d As Double
        If value Is Nothing OrElse Not Double.TryParse(CStr(value), d) Then Return 0
        Return d
    End Function

    Public Function BoolToInt(ByVal value As Boolean) As Integer
        Return If(value, 1, 0)
    End Function

    Public Function internetKontrol() As Boolean
        Return Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable()
    End Function

    ''' <summary>Downloads the installer from the update server and returns its local path.</summary>
    Public Function GuncellemeKur(ByVal server As String) As String
        Dim yol As String = IO.Path.Combine(IO.Path.GetTempPath(), "Kurulum.exe")
        Using wc As New Net.WebClient()
            wc.DownloadFile(server & "/Kurulum.exe", yol)
        End Using
        Return yol
    End Function

    ''' <summary>Colours the MDI client area of the form.</summary>
    Public Sub MDIRenk(ByVal form As Form, ByVal colour As Color)
        For Each c As Control In form.Controls
            If TypeOf c Is MdiClient Then c.BackColor = colour
        Next
    End Sub
End Class

''' <summary>Appends dated lines to a log file.</summary>
Public Class Log
    Private ReadOnly Dosya As String

    Public Sub New(ByVal path As String)
        Dosya = path
    End Sub

    Public Sub LogYaz(ByVal text As String, ByVal place As String)
        IO.File.AppendAllText(Dosya, Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & " [" & place & "] " & text & Environment.NewLine, System.Text.Encoding.UTF8)
    End Sub
End Class
