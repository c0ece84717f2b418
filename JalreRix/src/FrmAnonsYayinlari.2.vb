' Lets the user pick a file for one slot of the shared globalMuzik structure, copies that file
' into the Müzikler\Anonslar folder under the startup path, and records its bare name in the slot.
' Control runs from the file dialog to name extraction, then into the text box passed in, then
' through SesKopyala, and the slot is written in the Finally block only once the copy has
' returned. Three string arguments choose the slot by exact match, so callers must pass the
' spellings used here. ZilAdi and BasSayi are fields, not locals, so ZilAdi still holds the last
' outcome, a file name or "Boş", after the call returns.
Imports System.IO

Partial Public Class FrmAnonsYayinlari
    Inherits Form

    ''' <summary>
    ''' The slots form a grid of 3 forms by 3 types by 15 lessons, 135 Anons_ targets in all.
    ''' OgrenimSekli must be Sabahci, Oglenci or Haftasonu, ZilTipi must be Giris, Cikis or
    ''' Ogretmen, and Ders must be Ders_1 through Ders_15. Any other value still shows the dialog,
    ''' fills TxtZil and copies the file, but writes no slot. TxtZil is only written here, never
    ''' read.
    ''' </summary>
    Private Sub ZilSec(ByVal TxtZil As TextBox, ByVal Ders As String, ByVal ZilTipi As String, ByVal OgrenimSekli As String)
        ' The picker opens in the same folder the file is copied into. A file picked there is
        ' not copied onto itself.
        OflZil.InitialDirectory = Application.StartupPath & "\Müzikler\Anonslar"
        ' Only an OK result continues. Closing or cancelling the dialog goes to the Else branch,
        ' which touches neither TxtZil nor the file system.
        If OflZil.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Kopyalandi starts False and becomes True only after SesKopyala returns without an
            ' exception. A throw at any earlier step of the Try therefore leaves Finally with
            ' nothing to record.
            Dim Kopyalandi As Boolean = False
            Try
                ' This is the position of the last path separator, so only the file name is kept. For
                ' example, with "C:\Sounds\a.mp3" it gives 9, and the next line takes 15 - 10 = 5
                ' characters from index 10, which is "a.mp3".
                BasSayi = OflZil.FileName.LastIndexOf(IO.Path.DirectorySeparatorChar)
                ' When the path holds no separator, BasSayi is -1 and this becomes Substring(0,
                ' Length), which returns the whole string unchanged.
                ZilAdi = OflZil.FileName.Substring(BasSayi + 1, OflZil.FileName.Length - (BasSayi + 1))
                ' The box is filled before the copy is tried. After a failed copy it still shows
                ' the picked name, while ZilAdi has been reset to "Boş".
                TxtZil.Text = ZilAdi
                ' This call replaces a file with the same name in Anonslar. A failed copy, such as
                ' a missing Anonslar folder, throws a subtype of IOException, which is caught below.
                SesKopyala(OflZil.FileName, Application.StartupPath & "\Müzikler\Anonslar\" & ZilAdi)
                ' Code placed after this line inside the Try runs with the flag already True.
                ' Finally would then record the slot even if that later code throws.
                Kopyalandi = True
            Catch ex As IOException
                ' The user is told, and ZilAdi is "Boş" as on cancel, so Tümüne Uygula spreads
                ' nothing either.
                ZilAdi = "Boş"
                ' MsgBox is modal, so the user closes the message before Finally runs. Finally
                ' then finds the flag False and leaves without any write.
                MsgBox(ex.Message)
            Finally
                ' This runs in Finally, but the name is recorded only when the file is in
                ' Anonslar. Exceptions that are not IOException record nothing and propagate to
                ' the caller.
                If Not Kopyalandi Then
                    ' The copy failed, so no slot is written.
                ElseIf OgrenimSekli = "Sabahci" Then
                    ' In each form branch the bell type picks one of three blocks. A ZilTipi that
                    ' matches none of them ends the method with no slot written, although the file
                    ' has already been copied.
                    If ZilTipi = "Giris" Then
                        ' The With block names no members, so only the Select below matters. It
                        ' compares Ders with each of the fifteen literals in turn and has no Case
                        ' Else.
                        With Ders
                            Select Case Ders
                                ' The fifteen literals are distinct and Select Case stops at the
                                ' first match, so at most one assignment runs for a given Ders.
                                Case "Ders_1" : globalMuzik.Sabahci_.Ders_1.Giris.Anons_ = ZilAdi
                                Case "Ders_2" : globalMuzik.Sabahci_.Ders_2.Giris.Anons_ = ZilAdi
                                ' Worked example: OgrenimSekli "Sabahci", ZilTipi "Giris", Ders
                                ' "Ders_3" and a pick of "C:\Sounds\zil.mp3" copy the file to
                                ' Anonslar\zil.mp3 and set this slot to "zil.mp3". The stored
                                ' value is the name without its folder, so it only locates a file
                                ' when read relative to Anonslar.
                                Case "Ders_3" : globalMuzik.Sabahci_.Ders_3.Giris.Anons_ = ZilAdi
                                Case "Ders_4" : globalMuzik.Sabahci_.Ders_4.Giris.Anons_ = ZilAdi
                                Case "Ders_5" : globalMuzik.Sabahci_.Ders_5.Giris.Anons_ = ZilAdi
                                Case "Ders_6" : globalMuzik.Sabahci_.Ders_6.Giris.Anons_ = ZilAdi
                                Case "Ders_7" : globalMuzik.Sabahci_.Ders_7.Giris.Anons_ = ZilAdi
                                Case "Ders_8" : globalMuzik.Sabahci_.Ders_8.Giris.Anons_ = ZilAdi
                                Case "Ders_9" : globalMuzik.Sabahci_.Ders_9.Giris.Anons_ = ZilAdi
                                Case "Ders_10" : globalMuzik.Sabahci_.Ders_10.Giris.Anons_ = ZilAdi
                                Case "Ders_11" : globalMuzik.Sabahci_.Ders_11.Giris.Anons_ = ZilAdi
                                Case "Ders_12" : globalMuzik.Sabahci_.Ders_12.Giris.Anons_ = ZilAdi
                                Case "Ders_13" : globalMuzik.Sabahci_.Ders_13.Giris.Anons_ = ZilAdi
                                Case "Ders_14" : globalMuzik.Sabahci_.Ders_14.Giris.Anons_ = ZilAdi
                                Case "Ders_15" : globalMuzik.Sabahci_.Ders_15.Giris.Anons_ = ZilAdi
                            End Select
                        End With
                    ElseIf ZilTipi = "Cikis" Then
                        ' The Cikis block has the same fifteen cases as Giris and differs only in
                        ' the member that is written.
                        With Ders
                            Select Case Ders
                                Case "Ders_1" : globalMuzik.Sabahci_.Ders_1.Cikis.Anons_ = ZilAdi
                                Case "Ders_2" : globalMuzik.Sabahci_.Ders_2.Cikis.Anons_ = ZilAdi
                                Case "Ders_3" : globalMuzik.Sabahci_.Ders_3.Cikis.Anons_ = ZilAdi
                                Case "Ders_4" : globalMuzik.Sabahci_.Ders_4.Cikis.Anons_ = ZilAdi
                                Case "Ders_5" : globalMuzik.Sabahci_.Ders_5.Cikis.Anons_ = ZilAdi
                                Case "Ders_6" : globalMuzik.Sabahci_.Ders_6.Cikis.Anons_ = ZilAdi
                                Case "Ders_7" : globalMuzik.Sabahci_.Ders_7.Cikis.Anons_ = ZilAdi
                                Case "Ders_8" : globalMuzik.Sabahci_.Ders_8.Cikis.Anons_ = ZilAdi
                                Case "Ders_9" : globalMuzik.Sabahci_.Ders_9.Cikis.Anons_ = ZilAdi
                                Case "Ders_10" : globalMuzik.Sabahci_.Ders_10.Cikis.Anons_ = ZilAdi
                                Case "Ders_11" : globalMuzik.Sabahci_.Ders_11.Cikis.Anons_ = ZilAdi
                                Case "Ders_12" : globalMuzik.Sabahci_.Ders_12.Cikis.Anons_ = ZilAdi
                                Case "Ders_13" : globalMuzik.Sabahci_.Ders_13.Cikis.Anons_ = ZilAdi
                                Case "Ders_14" : globalMuzik.Sabahci_.Ders_14.Cikis.Anons_ = ZilAdi
                                Case "Ders_15" : globalMuzik.Sabahci_.Ders_15.Cikis.Anons_ = ZilAdi
                            End Select
                        End With
                    ElseIf ZilTipi = "Ogretmen" Then
                        ' Ogretmen is the third bell type. Each type keeps its own Anons_ per
                        ' lesson, so one pick fills exactly one of the 45 slots of this form.
                        With Ders
                            Select Case Ders
                                Case "Ders_1" : globalMuzik.Sabahci_.Ders_1.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_2" : globalMuzik.Sabahci_.Ders_2.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_3" : globalMuzik.Sabahci_.Ders_3.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_4" : globalMuzik.Sabahci_.Ders_4.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_5" : globalMuzik.Sabahci_.Ders_5.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_6" : globalMuzik.Sabahci_.Ders_6.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_7" : globalMuzik.Sabahci_.Ders_7.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_8" : globalMuzik.Sabahci_.Ders_8.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_9" : globalMuzik.Sabahci_.Ders_9.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_10" : globalMuzik.Sabahci_.Ders_10.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_11" : globalMuzik.Sabahci_.Ders_11.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_12" : globalMuzik.Sabahci_.Ders_12.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_13" : globalMuzik.Sabahci_.Ders_13.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_14" : globalMuzik.Sabahci_.Ders_14.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_15" : globalMuzik.Sabahci_.Ders_15.Ogretmen.Anons_ = ZilAdi
                            End Select
                        End With
                    End If
                ElseIf OgrenimSekli = "Oglenci" Then
                    ' The Oglenci and Haftasonu branches repeat the Sabahci layout under a
                    ' different root member. A lesson or type added to one group must be added to
                    ' all nine blocks to be reachable for every form.
                    If ZilTipi = "Giris" Then
                        With Ders
                            Select Case Ders
                                ' These writes go to globalMuzik.Oglenci_. A Sabahci or Haftasonu
                                ' slot with the same lesson and type keeps its earlier value.
                                Case "Ders_1" : globalMuzik.Oglenci_.Ders_1.Giris.Anons_ = ZilAdi
                                Case "Ders_2" : globalMuzik.Oglenci_.Ders_2.Giris.Anons_ = ZilAdi
                                Case "Ders_3" : globalMuzik.Oglenci_.Ders_3.Giris.Anons_ = ZilAdi
                                Case "Ders_4" : globalMuzik.Oglenci_.Ders_4.Giris.Anons_ = ZilAdi
                                Case "Ders_5" : globalMuzik.Oglenci_.Ders_5.Giris.Anons_ = ZilAdi
                                Case "Ders_6" : globalMuzik.Oglenci_.Ders_6.Giris.Anons_ = ZilAdi
                                Case "Ders_7" : globalMuzik.Oglenci_.Ders_7.Giris.Anons_ = ZilAdi
                                Case "Ders_8" : globalMuzik.Oglenci_.Ders_8.Giris.Anons_ = ZilAdi
                                Case "Ders_9" : globalMuzik.Oglenci_.Ders_9.Giris.Anons_ = ZilAdi
                                Case "Ders_10" : globalMuzik.Oglenci_.Ders_10.Giris.Anons_ = ZilAdi
                                Case "Ders_11" : globalMuzik.Oglenci_.Ders_11.Giris.Anons_ = ZilAdi
                                Case "Ders_12" : globalMuzik.Oglenci_.Ders_12.Giris.Anons_ = ZilAdi
                                Case "Ders_13" : globalMuzik.Oglenci_.Ders_13.Giris.Anons_ = ZilAdi
                                Case "Ders_14" : globalMuzik.Oglenci_.Ders_14.Giris.Anons_ = ZilAdi
                                Case "Ders_15" : globalMuzik.Oglenci_.Ders_15.Giris.Anons_ = ZilAdi
                            End Select
                        End With
                    ElseIf ZilTipi = "Cikis" Then
                        With Ders
                            Select Case Ders
                                Case "Ders_1" : globalMuzik.Oglenci_.Ders_1.Cikis.Anons_ = ZilAdi
                                Case "Ders_2" : globalMuzik.Oglenci_.Ders_2.Cikis.Anons_ = ZilAdi
                                Case "Ders_3" : globalMuzik.Oglenci_.Ders_3.Cikis.Anons_ = ZilAdi
                                Case "Ders_4" : globalMuzik.Oglenci_.Ders_4.Cikis.Anons_ = ZilAdi
                                Case "Ders_5" : globalMuzik.Oglenci_.Ders_5.Cikis.Anons_ = ZilAdi
                                Case "Ders_6" : globalMuzik.Oglenci_.Ders_6.Cikis.Anons_ = ZilAdi
                                Case "Ders_7" : globalMuzik.Oglenci_.Ders_7.Cikis.Anons_ = ZilAdi
                                Case "Ders_8" : globalMuzik.Oglenci_.Ders_8.Cikis.Anons_ = ZilAdi
                                Case "Ders_9" : globalMuzik.Oglenci_.Ders_9.Cikis.Anons_ = ZilAdi
                                Case "Ders_10" : globalMuzik.Oglenci_.Ders_10.Cikis.Anons_ = ZilAdi
                                Case "Ders_11" : globalMuzik.Oglenci_.Ders_11.Cikis.Anons_ = ZilAdi
                                Case "Ders_12" : globalMuzik.Oglenci_.Ders_12.Cikis.Anons_ = ZilAdi
                                Case "Ders_13" : globalMuzik.Oglenci_.Ders_13.Cikis.Anons_ = ZilAdi
                                Case "Ders_14" : globalMuzik.Oglenci_.Ders_14.Cikis.Anons_ = ZilAdi
                                Case "Ders_15" : globalMuzik.Oglenci_.Ders_15.Cikis.Anons_ = ZilAdi
                            End Select
                        End With
                    ElseIf ZilTipi = "Ogretmen" Then
                        With Ders
                            Select Case Ders
                                Case "Ders_1" : globalMuzik.Oglenci_.Ders_1.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_2" : globalMuzik.Oglenci_.Ders_2.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_3" : globalMuzik.Oglenci_.Ders_3.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_4" : globalMuzik.Oglenci_.Ders_4.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_5" : globalMuzik.Oglenci_.Ders_5.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_6" : globalMuzik.Oglenci_.Ders_6.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_7" : globalMuzik.Oglenci_.Ders_7.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_8" : globalMuzik.Oglenci_.Ders_8.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_9" : globalMuzik.Oglenci_.Ders_9.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_10" : globalMuzik.Oglenci_.Ders_10.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_11" : globalMuzik.Oglenci_.Ders_11.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_12" : globalMuzik.Oglenci_.Ders_12.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_13" : globalMuzik.Oglenci_.Ders_13.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_14" : globalMuzik.Oglenci_.Ders_14.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_15" : globalMuzik.Oglenci_.Ders_15.Ogretmen.Anons_ = ZilAdi
                            End Select
                        End With
                    End If
                ElseIf OgrenimSekli = "Haftasonu" Then
                    ' Haftasonu is the last form tested. An OgrenimSekli outside the three
                    ' spellings skips every branch, so the copy stays in Anonslar without being
                    ' recorded.
                    If ZilTipi = "Giris" Then
                        With Ders
                            Select Case Ders
                                Case "Ders_1" : globalMuzik.Haftasonu_.Ders_1.Giris.Anons_ = ZilAdi
                                Case "Ders_2" : globalMuzik.Haftasonu_.Ders_2.Giris.Anons_ = ZilAdi
                                Case "Ders_3" : globalMuzik.Haftasonu_.Ders_3.Giris.Anons_ = ZilAdi
                                Case "Ders_4" : globalMuzik.Haftasonu_.Ders_4.Giris.Anons_ = ZilAdi
                                Case "Ders_5" : globalMuzik.Haftasonu_.Ders_5.Giris.Anons_ = ZilAdi
                                Case "Ders_6" : globalMuzik.Haftasonu_.Ders_6.Giris.Anons_ = ZilAdi
                                Case "Ders_7" : globalMuzik.Haftasonu_.Ders_7.Giris.Anons_ = ZilAdi
                                Case "Ders_8" : globalMuzik.Haftasonu_.Ders_8.Giris.Anons_ = ZilAdi
                                Case "Ders_9" : globalMuzik.Haftasonu_.Ders_9.Giris.Anons_ = ZilAdi
                                Case "Ders_10" : globalMuzik.Haftasonu_.Ders_10.Giris.Anons_ = ZilAdi
                                Case "Ders_11" : globalMuzik.Haftasonu_.Ders_11.Giris.Anons_ = ZilAdi
                                Case "Ders_12" : globalMuzik.Haftasonu_.Ders_12.Giris.Anons_ = ZilAdi
                                Case "Ders_13" : globalMuzik.Haftasonu_.Ders_13.Giris.Anons_ = ZilAdi
                                Case "Ders_14" : globalMuzik.Haftasonu_.Ders_14.Giris.Anons_ = ZilAdi
                                Case "Ders_15" : globalMuzik.Haftasonu_.Ders_15.Giris.Anons_ = ZilAdi
                            End Select
                        End With
                    ElseIf ZilTipi = "Cikis" Then
                        With Ders
                            Select Case Ders
                                Case "Ders_1" : globalMuzik.Haftasonu_.Ders_1.Cikis.Anons_ = ZilAdi
                                Case "Ders_2" : globalMuzik.Haftasonu_.Ders_2.Cikis.Anons_ = ZilAdi
                                Case "Ders_3" : globalMuzik.Haftasonu_.Ders_3.Cikis.Anons_ = ZilAdi
                                Case "Ders_4" : globalMuzik.Haftasonu_.Ders_4.Cikis.Anons_ = ZilAdi
                                Case "Ders_5" : globalMuzik.Haftasonu_.Ders_5.Cikis.Anons_ = ZilAdi
                                Case "Ders_6" : globalMuzik.Haftasonu_.Ders_6.Cikis.Anons_ = ZilAdi
                                Case "Ders_7" : globalMuzik.Haftasonu_.Ders_7.Cikis.Anons_ = ZilAdi
                                Case "Ders_8" : globalMuzik.Haftasonu_.Ders_8.Cikis.Anons_ = ZilAdi
                                Case "Ders_9" : globalMuzik.Haftasonu_.Ders_9.Cikis.Anons_ = ZilAdi
                                Case "Ders_10" : globalMuzik.Haftasonu_.Ders_10.Cikis.Anons_ = ZilAdi
                                Case "Ders_11" : globalMuzik.Haftasonu_.Ders_11.Cikis.Anons_ = ZilAdi
                                Case "Ders_12" : globalMuzik.Haftasonu_.Ders_12.Cikis.Anons_ = ZilAdi
                                Case "Ders_13" : globalMuzik.Haftasonu_.Ders_13.Cikis.Anons_ = ZilAdi
                                Case "Ders_14" : globalMuzik.Haftasonu_.Ders_14.Cikis.Anons_ = ZilAdi
                                Case "Ders_15" : globalMuzik.Haftasonu_.Ders_15.Cikis.Anons_ = ZilAdi
                            End Select
                        End With
                    ElseIf ZilTipi = "Ogretmen" Then
                        With Ders
                            Select Case Ders
                                Case "Ders_1" : globalMuzik.Haftasonu_.Ders_1.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_2" : globalMuzik.Haftasonu_.Ders_2.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_3" : globalMuzik.Haftasonu_.Ders_3.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_4" : globalMuzik.Haftasonu_.Ders_4.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_5" : globalMuzik.Haftasonu_.Ders_5.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_6" : globalMuzik.Haftasonu_.Ders_6.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_7" : globalMuzik.Haftasonu_.Ders_7.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_8" : globalMuzik.Haftasonu_.Ders_8.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_9" : globalMuzik.Haftasonu_.Ders_9.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_10" : globalMuzik.Haftasonu_.Ders_10.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_11" : globalMuzik.Haftasonu_.Ders_11.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_12" : globalMuzik.Haftasonu_.Ders_12.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_13" : globalMuzik.Haftasonu_.Ders_13.Ogretmen.Anons_ = ZilAdi
                                Case "Ders_14" : globalMuzik.Haftasonu_.Ders_14.Ogretmen.Anons_ = ZilAdi
                                ' Ders_15 is the last case in every block, so a lesson number
                                ' above 15 has no slot here and is silently ignored.
                                Case "Ders_15" : globalMuzik.Haftasonu_.Ders_15.Ogretmen.Anons_ = ZilAdi
                            End Select
                        End With
                    End If
                End If
            End Try
        Else
            ' On cancel only the field changes. TxtZil keeps its earlier text and the slot keeps
            ' its earlier value, so afterwards both can differ from ZilAdi, which now reads "Boş".
            ZilAdi = "Boş"
        End If
    End Sub

End Class
