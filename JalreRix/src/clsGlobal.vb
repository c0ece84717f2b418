Imports System.Net

Public Class clsGlobal
    Dim clsFix As New MedkaFixed.Fixed(YeniAc)
    ''' <summary>
    ''' Returns True and fills both ByRef strings whenever the server's version differs from the
    ''' stored one, whether newer or older. Returns False when they are equal, when the stored value
    ''' is empty, or on a WebException.
    ''' </summary>
    Public Function VersiyonKontrol(ByRef GVersiyon As String, ByRef YVersiyon As String) As Boolean
        ' UpdateVersiyon is written to the ini first, so the value read back below is the one
        ' compared.
        clsFix.iniYaz(iniDosyasi, "VERSIYON", "GECERLI", UpdateVersiyon)

        Try

            Dim SunucuVersiyon As String = GuncellemeSunucusu & "/Versiyon.txt"
            ' Takes the text after the last slash, "Versiyon.txt", as the local file name in the
            ' startup folder.
            Dim Dosya_Adi As String = SunucuVersiyon.Substring(SunucuVersiyon.LastIndexOf("/") + 1)
            Dim sGecerliVersiyon As String = clsFix.iniOku(iniDosyasi, "VERSIYON", "GECERLI", MedkaFixed.Fixed.IniValueType.Text)

            Try
                Dim wb As WebClient = New WebClient()
                wb.DownloadFile(SunucuVersiyon, Application.StartupPath & "/" & Dosya_Adi)

                If sGecerliVersiyon <> ("") Then

                    Dim fil As System.IO.StreamReader
                    fil = New System.IO.StreamReader(Application.StartupPath & "/" & Dosya_Adi)
                    Dim Gelen_Versiyon As String = fil.ReadLine()
                    fil.Close()
                    System.IO.File.Delete(Application.StartupPath & "/" & Dosya_Adi)


                    ' An empty downloaded file makes ReadLine return Nothing, which ends the
                    ' check.
                    If Gelen_Versiyon = Nothing Then
                        Return False
                    End If

                    ' Dots are stripped before conversion, so "1.2.3" compares as 123 and "1.10"
                    ' as 110; the result depends on digit count as well as on each part.
                    Dim d_clsGecerliversiyon As Double = clsFix.ToDouble(sGecerliVersiyon.Replace(".", ""))
                    Dim d_clsYeniversiyon As Double = clsFix.ToDouble(Gelen_Versiyon.Replace(".", ""))

                    If d_clsYeniversiyon > d_clsGecerliversiyon Then
                        GVersiyon = sGecerliVersiyon
                        YVersiyon = Gelen_Versiyon
                        Return True
                    ElseIf d_clsYeniversiyon = d_clsGecerliversiyon Then

                    Else
                        GVersiyon = sGecerliVersiyon
                        YVersiyon = Gelen_Versiyon
                        Return True

                    End If
                End If
            Catch ex As WebException
                Return False
            End Try

        Catch ex As Exception
            ' Any non-web failure, including file errors, is rethrown with this connection
            ' message, losing the original exception.
            Throw New Exception("Internet Bağlantısı Sorunu")
        End Try
        Return False

    End Function

    ''' <summary>
    ''' Returns True when a differing version was found, even if the user declines installation.
    ''' </summary>
    Public Function VersiyonUpdate() As Boolean


        If clsFix.internetKontrol = False Then
            Return False
        End If
        Dim YVersiyon As String = ""
        Dim GVersiyon As String = ""

        If VersiyonKontrol(GVersiyon, YVersiyon) = True Then
            Dim Sonuc As DialogResult = MsgBox("Yeni Versiyon Mevcut." & vbCr & "Geçerli Versiyon:" & GVersiyon & vbCr & "Yeni Versiyon:" & YVersiyon & vbCr & " Kurmak istiyormusnuz?", MsgBoxStyle.YesNo, "Yeni Versiyon")
            If Sonuc = Windows.Forms.DialogResult.Yes Then
                ' Runs the path returned by GuncellemeKur, then exits this application.
                Process.Start(clsFix.GuncellemeKur(GuncellemeSunucusu))
                CikisSor = False
                Application.Exit()
            End If
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' ToString returns Adi, so list controls holding these objects display the name.
    ''' </summary>
    Public Class MultiKullaniciBigileri
        Public Adi As String
        Public Kodu As String
        Public Email As String
        Sub New(ByVal Adi_ As String, Kodu_ As String, Email_ As String)
            Adi = Adi_
            Kodu = Kodu_
            Email = Email_
        End Sub
        Public Overrides Function ToString() As String
            Return Adi
        End Function
    End Class

End Class
