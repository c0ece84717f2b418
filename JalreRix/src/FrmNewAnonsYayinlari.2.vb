' Lets the user pick an announcement sound file, copies it into the application's
' Müzikler\Anonslar folder and records its bare file name in one slot of the shared
' TempGlobalMuzik structure. The slot is chosen by three strings: the shift (Sabahci, Oglenci or
' Haftasonu), the bell type (Giris, Cikis or Ogretmen) and the lesson (Ders_1 to Ders_15), giving
' 3 × 3 × 15 = 135 reachable slots. Control runs from the OflZil dialog to name extraction, then
' to SesKopyala, and only after the copy returns without an exception to the slot write in the
' Finally block. ZilAdi and BasSayi are declared outside this method, so their values stay visible
' to the rest of the form after each call.
Option Explicit On

Imports RenvoTo.Medka
Imports MedkaFixed
Imports System
Imports System.IO
Imports System.Security.Cryptography
Imports System.Management
Imports System.Data.OleDb
Imports Microsoft
Imports Microsoft.DirectX.AudioVideoPlayback
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms


Partial Public Class FrmNewAnonsYayinlari
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TxtZil is the box that shows the chosen name. Ders, ZilTipi and OgrenimSekli only pick the
    ''' slot and are matched against fixed strings. A value outside the listed ones, such as
    ''' "Ders_16", leaves TempGlobalMuzik unchanged, but the file is still copied and the box still
    ''' updated. On return ZilAdi holds either the picked name or "Boş".
    ''' </summary>
    Private Sub ZilSec(ByVal TxtZil As TextBox, ByVal Ders As String, ByVal ZilTipi As String, ByVal OgrenimSekli As String)
        ' The start folder is set on every call and built from the executable's folder, so it
        ' follows wherever the application runs from.
        OflZil.InitialDirectory = Application.StartupPath + "\Müzikler\Anonslar"
        ' Only an OK result continues. Any other dialog result goes to the Else branch, which
        ' neither updates TxtZil nor touches TempGlobalMuzik.
        If OflZil.ShowDialog = DialogResult.OK Then
            ' Kopyalandi is the only signal the Finally block has that SesKopyala returned
            ' normally. It starts False, so an exception at any earlier step, name extraction
            ' included, leaves the slot unwritten.
            Dim Kopyalandi As Boolean = False
            Try
                ' LastIndexOf gives the position of the final path separator, or -1 if there is none.
                ' With -1 the Substring below takes the whole FileName as the name.
                BasSayi = OflZil.FileName.LastIndexOf(IO.Path.DirectorySeparatorChar)
                ' Keeps everything after the last separator. Example: for "C:\Ses\zil1.mp3"
                ' (length 15) BasSayi is 6, so Substring(7, 8) yields "zil1.mp3".
                ZilAdi = OflZil.FileName.Substring((BasSayi + 1), (OflZil.FileName.Length - (BasSayi + 1)))
                ' The box is updated before the copy is attempted, so it shows the picked name
                ' even if SesKopyala then throws.
                TxtZil.Text = ZilAdi
                ' A same-named file already in Anonslar is replaced by the newly picked one. A file
                ' picked from Anonslar itself is already in place and is not copied onto itself.
                ' An IOException is caught and shown. Other exceptions are not caught: the
                ' Finally block still runs, and then the exception leaves this method.
                SesKopyala(OflZil.FileName, Application.StartupPath + "\Müzikler\Anonslar\" + ZilAdi)
                ' Reached only when SesKopyala returns without throwing, and this is what allows
                ' the Finally block to write the slot.
                Kopyalandi = True
            Catch ex As IOException
                ' The user is told, and ZilAdi is "Boş" as on cancel, so Tümüne Uygula spreads
                ' nothing either.
                ZilAdi = "Boş"
                ' The message shows the exception's own text. The Finally block runs once the
                ' message box is closed, and because Kopyalandi is still False it writes nothing.
                MsgBox(ex.Message)
            Finally

                ' Finally runs on every path out of the Try, so the slot below is written from
                ' ZilAdi only when the file is in Anonslar.
                If Not Kopyalandi Then
                    ' The copy failed, so no slot is written.
                ElseIf OgrenimSekli = "Sabahci" Then

                    ' Each bell type has its own Select Case over the same fifteen lesson names. A
                    ' ZilTipi other than Giris, Cikis or Ogretmen falls through this If, which has
                    ' no Else, and writes nothing.
                    If ZilTipi = "Giris" Then
                        Select Case Ders
                            ' Example: OgrenimSekli "Sabahci", ZilTipi "Giris", Ders "Ders_1" and
                            ' a picked file "C:\Ses\zil1.mp3" end here, and
                            ' Sabahci_.Ders_1.Giris.Anons_ becomes "zil1.mp3". Only the bare name
                            ' is stored, and it matches the copy now sitting in Anonslar.
                            Case "Ders_1" : TempGlobalMuzik.Sabahci_.Ders_1.Giris.Anons_ = ZilAdi
                            Case "Ders_2" : TempGlobalMuzik.Sabahci_.Ders_2.Giris.Anons_ = ZilAdi
                            Case "Ders_3" : TempGlobalMuzik.Sabahci_.Ders_3.Giris.Anons_ = ZilAdi
                            Case "Ders_4" : TempGlobalMuzik.Sabahci_.Ders_4.Giris.Anons_ = ZilAdi
                            Case "Ders_5" : TempGlobalMuzik.Sabahci_.Ders_5.Giris.Anons_ = ZilAdi
                            Case "Ders_6" : TempGlobalMuzik.Sabahci_.Ders_6.Giris.Anons_ = ZilAdi
                            Case "Ders_7" : TempGlobalMuzik.Sabahci_.Ders_7.Giris.Anons_ = ZilAdi
                            Case "Ders_8" : TempGlobalMuzik.Sabahci_.Ders_8.Giris.Anons_ = ZilAdi
                            Case "Ders_9" : TempGlobalMuzik.Sabahci_.Ders_9.Giris.Anons_ = ZilAdi
                            Case "Ders_10" : TempGlobalMuzik.Sabahci_.Ders_10.Giris.Anons_ = ZilAdi
                            Case "Ders_11" : TempGlobalMuzik.Sabahci_.Ders_11.Giris.Anons_ = ZilAdi
                            Case "Ders_12" : TempGlobalMuzik.Sabahci_.Ders_12.Giris.Anons_ = ZilAdi
                            Case "Ders_13" : TempGlobalMuzik.Sabahci_.Ders_13.Giris.Anons_ = ZilAdi
                            Case "Ders_14" : TempGlobalMuzik.Sabahci_.Ders_14.Giris.Anons_ = ZilAdi
                            Case "Ders_15" : TempGlobalMuzik.Sabahci_.Ders_15.Giris.Anons_ = ZilAdi
                        End Select
                    ElseIf ZilTipi = "Cikis" Then
                        ' Exit bell slots for the Sabahci shift. Like every Select in this method,
                        ' it has no Case Else, so an unlisted Ders is silently ignored.
                        Select Case Ders
                            Case "Ders_1" : TempGlobalMuzik.Sabahci_.Ders_1.Cikis.Anons_ = ZilAdi
                            Case "Ders_2" : TempGlobalMuzik.Sabahci_.Ders_2.Cikis.Anons_ = ZilAdi
                            Case "Ders_3" : TempGlobalMuzik.Sabahci_.Ders_3.Cikis.Anons_ = ZilAdi
                            Case "Ders_4" : TempGlobalMuzik.Sabahci_.Ders_4.Cikis.Anons_ = ZilAdi
                            Case "Ders_5" : TempGlobalMuzik.Sabahci_.Ders_5.Cikis.Anons_ = ZilAdi
                            Case "Ders_6" : TempGlobalMuzik.Sabahci_.Ders_6.Cikis.Anons_ = ZilAdi
                            Case "Ders_7" : TempGlobalMuzik.Sabahci_.Ders_7.Cikis.Anons_ = ZilAdi
                            Case "Ders_8" : TempGlobalMuzik.Sabahci_.Ders_8.Cikis.Anons_ = ZilAdi
                            Case "Ders_9" : TempGlobalMuzik.Sabahci_.Ders_9.Cikis.Anons_ = ZilAdi
                            Case "Ders_10" : TempGlobalMuzik.Sabahci_.Ders_10.Cikis.Anons_ = ZilAdi
                            Case "Ders_11" : TempGlobalMuzik.Sabahci_.Ders_11.Cikis.Anons_ = ZilAdi
                            Case "Ders_12" : TempGlobalMuzik.Sabahci_.Ders_12.Cikis.Anons_ = ZilAdi
                            Case "Ders_13" : TempGlobalMuzik.Sabahci_.Ders_13.Cikis.Anons_ = ZilAdi
                            Case "Ders_14" : TempGlobalMuzik.Sabahci_.Ders_14.Cikis.Anons_ = ZilAdi
                            Case "Ders_15" : TempGlobalMuzik.Sabahci_.Ders_15.Cikis.Anons_ = ZilAdi
                        End Select
                    ElseIf ZilTipi = "Ogretmen" Then
                        ' Teacher bell slots. The three bell types are parallel members of each
                        ' lesson, so one pick changes only one of them.
                        Select Case Ders
                            Case "Ders_1" : TempGlobalMuzik.Sabahci_.Ders_1.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_2" : TempGlobalMuzik.Sabahci_.Ders_2.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_3" : TempGlobalMuzik.Sabahci_.Ders_3.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_4" : TempGlobalMuzik.Sabahci_.Ders_4.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_5" : TempGlobalMuzik.Sabahci_.Ders_5.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_6" : TempGlobalMuzik.Sabahci_.Ders_6.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_7" : TempGlobalMuzik.Sabahci_.Ders_7.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_8" : TempGlobalMuzik.Sabahci_.Ders_8.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_9" : TempGlobalMuzik.Sabahci_.Ders_9.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_10" : TempGlobalMuzik.Sabahci_.Ders_10.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_11" : TempGlobalMuzik.Sabahci_.Ders_11.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_12" : TempGlobalMuzik.Sabahci_.Ders_12.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_13" : TempGlobalMuzik.Sabahci_.Ders_13.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_14" : TempGlobalMuzik.Sabahci_.Ders_14.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_15" : TempGlobalMuzik.Sabahci_.Ders_15.Ogretmen.Anons_ = ZilAdi
                        End Select
                    End If

                ElseIf OgrenimSekli = "Oglenci" Then
                    ' The Oglenci branch mirrors the Sabahci one member for member and differs
                    ' only in writing under TempGlobalMuzik.Oglenci_. A change to the set of
                    ' lessons or bell types has to be repeated in all three shift branches.
                    If ZilTipi = "Giris" Then

                        Select Case Ders
                            Case "Ders_1" : TempGlobalMuzik.Oglenci_.Ders_1.Giris.Anons_ = ZilAdi
                            Case "Ders_2" : TempGlobalMuzik.Oglenci_.Ders_2.Giris.Anons_ = ZilAdi
                            Case "Ders_3" : TempGlobalMuzik.Oglenci_.Ders_3.Giris.Anons_ = ZilAdi
                            Case "Ders_4" : TempGlobalMuzik.Oglenci_.Ders_4.Giris.Anons_ = ZilAdi
                            Case "Ders_5" : TempGlobalMuzik.Oglenci_.Ders_5.Giris.Anons_ = ZilAdi
                            Case "Ders_6" : TempGlobalMuzik.Oglenci_.Ders_6.Giris.Anons_ = ZilAdi
                            Case "Ders_7" : TempGlobalMuzik.Oglenci_.Ders_7.Giris.Anons_ = ZilAdi
                            Case "Ders_8" : TempGlobalMuzik.Oglenci_.Ders_8.Giris.Anons_ = ZilAdi
                            Case "Ders_9" : TempGlobalMuzik.Oglenci_.Ders_9.Giris.Anons_ = ZilAdi
                            Case "Ders_10" : TempGlobalMuzik.Oglenci_.Ders_10.Giris.Anons_ = ZilAdi
                            Case "Ders_11" : TempGlobalMuzik.Oglenci_.Ders_11.Giris.Anons_ = ZilAdi
                            Case "Ders_12" : TempGlobalMuzik.Oglenci_.Ders_12.Giris.Anons_ = ZilAdi
                            Case "Ders_13" : TempGlobalMuzik.Oglenci_.Ders_13.Giris.Anons_ = ZilAdi
                            Case "Ders_14" : TempGlobalMuzik.Oglenci_.Ders_14.Giris.Anons_ = ZilAdi
                            Case "Ders_15" : TempGlobalMuzik.Oglenci_.Ders_15.Giris.Anons_ = ZilAdi
                        End Select
                    ElseIf ZilTipi = "Cikis" Then

                        Select Case Ders
                            Case "Ders_1" : TempGlobalMuzik.Oglenci_.Ders_1.Cikis.Anons_ = ZilAdi
                            Case "Ders_2" : TempGlobalMuzik.Oglenci_.Ders_2.Cikis.Anons_ = ZilAdi
                            ' Example: OgrenimSekli "Oglenci", ZilTipi "Cikis", Ders "Ders_3"
                            ' reach this case, which sets Oglenci_.Ders_3.Cikis.Anons_.
                            ' Ders_3.Giris and Ders_3.Ogretmen keep their earlier values.
                            Case "Ders_3" : TempGlobalMuzik.Oglenci_.Ders_3.Cikis.Anons_ = ZilAdi
                            Case "Ders_4" : TempGlobalMuzik.Oglenci_.Ders_4.Cikis.Anons_ = ZilAdi
                            Case "Ders_5" : TempGlobalMuzik.Oglenci_.Ders_5.Cikis.Anons_ = ZilAdi
                            Case "Ders_6" : TempGlobalMuzik.Oglenci_.Ders_6.Cikis.Anons_ = ZilAdi
                            Case "Ders_7" : TempGlobalMuzik.Oglenci_.Ders_7.Cikis.Anons_ = ZilAdi
                            Case "Ders_8" : TempGlobalMuzik.Oglenci_.Ders_8.Cikis.Anons_ = ZilAdi
                            Case "Ders_9" : TempGlobalMuzik.Oglenci_.Ders_9.Cikis.Anons_ = ZilAdi
                            Case "Ders_10" : TempGlobalMuzik.Oglenci_.Ders_10.Cikis.Anons_ = ZilAdi
                            Case "Ders_11" : TempGlobalMuzik.Oglenci_.Ders_11.Cikis.Anons_ = ZilAdi
                            Case "Ders_12" : TempGlobalMuzik.Oglenci_.Ders_12.Cikis.Anons_ = ZilAdi
                            Case "Ders_13" : TempGlobalMuzik.Oglenci_.Ders_13.Cikis.Anons_ = ZilAdi
                            Case "Ders_14" : TempGlobalMuzik.Oglenci_.Ders_14.Cikis.Anons_ = ZilAdi
                            Case "Ders_15" : TempGlobalMuzik.Oglenci_.Ders_15.Cikis.Anons_ = ZilAdi
                        End Select
                    ElseIf ZilTipi = "Ogretmen" Then

                        Select Case Ders
                            Case "Ders_1" : TempGlobalMuzik.Oglenci_.Ders_1.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_2" : TempGlobalMuzik.Oglenci_.Ders_2.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_3" : TempGlobalMuzik.Oglenci_.Ders_3.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_4" : TempGlobalMuzik.Oglenci_.Ders_4.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_5" : TempGlobalMuzik.Oglenci_.Ders_5.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_6" : TempGlobalMuzik.Oglenci_.Ders_6.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_7" : TempGlobalMuzik.Oglenci_.Ders_7.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_8" : TempGlobalMuzik.Oglenci_.Ders_8.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_9" : TempGlobalMuzik.Oglenci_.Ders_9.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_10" : TempGlobalMuzik.Oglenci_.Ders_10.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_11" : TempGlobalMuzik.Oglenci_.Ders_11.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_12" : TempGlobalMuzik.Oglenci_.Ders_12.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_13" : TempGlobalMuzik.Oglenci_.Ders_13.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_14" : TempGlobalMuzik.Oglenci_.Ders_14.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_15" : TempGlobalMuzik.Oglenci_.Ders_15.Ogretmen.Anons_ = ZilAdi
                        End Select
                    End If

                ElseIf OgrenimSekli = "Haftasonu" Then
                    ' Haftasonu is the last shift tested. An OgrenimSekli that matches none of the
                    ' three skips every assignment, although the file copy and the text box update
                    ' have already happened.
                    If ZilTipi = "Giris" Then

                        Select Case Ders
                            Case "Ders_1" : TempGlobalMuzik.Haftasonu_.Ders_1.Giris.Anons_ = ZilAdi
                            Case "Ders_2" : TempGlobalMuzik.Haftasonu_.Ders_2.Giris.Anons_ = ZilAdi
                            Case "Ders_3" : TempGlobalMuzik.Haftasonu_.Ders_3.Giris.Anons_ = ZilAdi
                            Case "Ders_4" : TempGlobalMuzik.Haftasonu_.Ders_4.Giris.Anons_ = ZilAdi
                            Case "Ders_5" : TempGlobalMuzik.Haftasonu_.Ders_5.Giris.Anons_ = ZilAdi
                            Case "Ders_6" : TempGlobalMuzik.Haftasonu_.Ders_6.Giris.Anons_ = ZilAdi
                            Case "Ders_7" : TempGlobalMuzik.Haftasonu_.Ders_7.Giris.Anons_ = ZilAdi
                            Case "Ders_8" : TempGlobalMuzik.Haftasonu_.Ders_8.Giris.Anons_ = ZilAdi
                            Case "Ders_9" : TempGlobalMuzik.Haftasonu_.Ders_9.Giris.Anons_ = ZilAdi
                            Case "Ders_10" : TempGlobalMuzik.Haftasonu_.Ders_10.Giris.Anons_ = ZilAdi
                            Case "Ders_11" : TempGlobalMuzik.Haftasonu_.Ders_11.Giris.Anons_ = ZilAdi
                            Case "Ders_12" : TempGlobalMuzik.Haftasonu_.Ders_12.Giris.Anons_ = ZilAdi
                            Case "Ders_13" : TempGlobalMuzik.Haftasonu_.Ders_13.Giris.Anons_ = ZilAdi
                            Case "Ders_14" : TempGlobalMuzik.Haftasonu_.Ders_14.Giris.Anons_ = ZilAdi
                            Case "Ders_15" : TempGlobalMuzik.Haftasonu_.Ders_15.Giris.Anons_ = ZilAdi
                        End Select
                    ElseIf ZilTipi = "Cikis" Then

                        ' Weekend exit bell slots, written the same way as the other shifts' exit
                        ' slots but under TempGlobalMuzik.Haftasonu_.
                        Select Case Ders
                            Case "Ders_1" : TempGlobalMuzik.Haftasonu_.Ders_1.Cikis.Anons_ = ZilAdi
                            Case "Ders_2" : TempGlobalMuzik.Haftasonu_.Ders_2.Cikis.Anons_ = ZilAdi
                            Case "Ders_3" : TempGlobalMuzik.Haftasonu_.Ders_3.Cikis.Anons_ = ZilAdi
                            Case "Ders_4" : TempGlobalMuzik.Haftasonu_.Ders_4.Cikis.Anons_ = ZilAdi
                            Case "Ders_5" : TempGlobalMuzik.Haftasonu_.Ders_5.Cikis.Anons_ = ZilAdi
                            Case "Ders_6" : TempGlobalMuzik.Haftasonu_.Ders_6.Cikis.Anons_ = ZilAdi
                            Case "Ders_7" : TempGlobalMuzik.Haftasonu_.Ders_7.Cikis.Anons_ = ZilAdi
                            Case "Ders_8" : TempGlobalMuzik.Haftasonu_.Ders_8.Cikis.Anons_ = ZilAdi
                            Case "Ders_9" : TempGlobalMuzik.Haftasonu_.Ders_9.Cikis.Anons_ = ZilAdi
                            Case "Ders_10" : TempGlobalMuzik.Haftasonu_.Ders_10.Cikis.Anons_ = ZilAdi
                            Case "Ders_11" : TempGlobalMuzik.Haftasonu_.Ders_11.Cikis.Anons_ = ZilAdi
                            Case "Ders_12" : TempGlobalMuzik.Haftasonu_.Ders_12.Cikis.Anons_ = ZilAdi
                            Case "Ders_13" : TempGlobalMuzik.Haftasonu_.Ders_13.Cikis.Anons_ = ZilAdi
                            Case "Ders_14" : TempGlobalMuzik.Haftasonu_.Ders_14.Cikis.Anons_ = ZilAdi
                            Case "Ders_15" : TempGlobalMuzik.Haftasonu_.Ders_15.Cikis.Anons_ = ZilAdi
                        End Select
                    ElseIf ZilTipi = "Ogretmen" Then

                        Select Case Ders
                            Case "Ders_1" : TempGlobalMuzik.Haftasonu_.Ders_1.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_2" : TempGlobalMuzik.Haftasonu_.Ders_2.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_3" : TempGlobalMuzik.Haftasonu_.Ders_3.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_4" : TempGlobalMuzik.Haftasonu_.Ders_4.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_5" : TempGlobalMuzik.Haftasonu_.Ders_5.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_6" : TempGlobalMuzik.Haftasonu_.Ders_6.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_7" : TempGlobalMuzik.Haftasonu_.Ders_7.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_8" : TempGlobalMuzik.Haftasonu_.Ders_8.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_9" : TempGlobalMuzik.Haftasonu_.Ders_9.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_10" : TempGlobalMuzik.Haftasonu_.Ders_10.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_11" : TempGlobalMuzik.Haftasonu_.Ders_11.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_12" : TempGlobalMuzik.Haftasonu_.Ders_12.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_13" : TempGlobalMuzik.Haftasonu_.Ders_13.Ogretmen.Anons_ = ZilAdi
                            Case "Ders_14" : TempGlobalMuzik.Haftasonu_.Ders_14.Ogretmen.Anons_ = ZilAdi
                            ' Ders_15 is the highest lesson any branch handles. Supporting a
                            ' sixteenth lesson would need a new case in all nine Select blocks.
                            Case "Ders_15" : TempGlobalMuzik.Haftasonu_.Ders_15.Ogretmen.Anons_ = ZilAdi
                        End Select
                    End If
                End If

            End Try
        Else
            ' On cancel ZilAdi is set to "Boş", so a name from an earlier successful pick does not
            ' linger in it. TxtZil and every slot keep their previous values.
            ZilAdi = "Boş"
        End If
    End Sub
 
End Class
