Imports System.IO
Imports JalreRix.mdlGlobal

Partial Public Class FrmDersZilleri
    Inherits Form

    ' The last picked bell's bare name (kept between picks) and where it starts in the path.
    Dim ZilAdi As String
    ''' <summary>
    ''' Holds the index of the last directory separator in the picked path, or -1 when there is
    ''' none. With -1 the Substring in ZilSec starts at 0 and takes the full length, so a bare
    ''' "zil.mp3" would come back unchanged. ZilSec overwrites it before every read, so a value left
    ''' from an earlier pick never reaches the extracted name.
    ''' </summary>
    Dim BasSayi As Integer


    ''' <summary>
    ''' Lets the user choose a bell sound, copies it into the program's music folder, and records
    ''' its bare file name in globalMuzik. The slot is chosen by timetable (OgrenimSekli), bell kind
    ''' (ZilTipi) and lesson (Ders). The strings must match the literals used below exactly, e.g.
    ''' "Sabahci", "Giris", "Ders_3". Any other value copies and shows the file but records nothing.
    ''' </summary>
    Private Sub ZilSec(ByVal TxtZil As TextBox, ByVal Ders As String, ByVal ZilTipi As String, ByVal OgrenimSekli As String)

        ' The dialog opens in the same folder the copy writes to, so picked files and stored ones
        ' share one location.
        OflZil.InitialDirectory = Application.StartupPath + "\Müzikler\Müzikler"
        ' Everything except the cancel branch depends on the user confirming a file.
        If OflZil.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Starts False on every call and becomes True only after the copy returns normally.
            ' Any exception thrown earlier in the Try, caught or not, leaves it False. The Finally
            ' block relies on that flag alone to decide whether a schedule slot is written.
            Dim Kopyalandi As Boolean = False
            ' The Catch below handles IOException and its subclasses, such as
            ' FileNotFoundException, DirectoryNotFoundException and PathTooLongException.
            ' UnauthorizedAccessException is not an IOException, so an exception of that type
            ' would get no message box here and would leave ZilAdi as the picked name instead of
            ' "Boş".
            Try
                ' FileName from the dialog is a full path, so at least one separator is expected
                ' here.
                BasSayi = OflZil.FileName.LastIndexOf(IO.Path.DirectorySeparatorChar)
                ' Takes everything after the last separator as the bare file name. For example,
                ' "C:\Sesler\zil.mp3" gives BasSayi = 9, start 10, length 17 - 10 = 7, so the
                ' result is "zil.mp3".
                ZilAdi = OflZil.FileName.Substring((BasSayi + 1), (OflZil.FileName.Length - (BasSayi + 1)))
                ' The text box gets the name before the copy is tried, so it shows the choice even
                ' if the copy fails.
                TxtZil.Text = ZilAdi
                ' The copy keeps the picked name, so a same-named file already in the music folder
                ' is replaced by the newly picked one. A file picked from the music folder itself
                ' is already in place and is not copied onto itself.
                SesKopyala(OflZil.FileName, Application.StartupPath + "\Müzikler\Müzikler\" + ZilAdi)
                ' This line has to stay after SesKopyala. Moved above the call, it would let a
                ' failed copy still reach the schedule writes in Finally, pointing a slot at a
                ' name the music folder may not hold.
                Kopyalandi = True
            Catch ex As IOException
                ' The user is told, and ZilAdi is "Boş" as on cancel, so Tümüne Uygula spreads
                ' nothing either.
                ZilAdi = "Boş"
                ' After this message the text box still shows the picked name that was set before
                ' the copy, while ZilAdi now holds "Boş". The two stay different until the next
                ' pick, and no slot is written because Kopyalandi is still False.
                MsgBox(ex.Message)
            Finally

                ' This block runs whether or not the copy succeeded, but the schedule is only
                ' given the file name when the file is in the music folder: after a successful
                ' copy, or when the picked file is already that folder's file. Exceptions other
                ' than IOException also reach this block before they propagate, and record nothing.
                If Not Kopyalandi Then
                    ' The copy failed, so no slot is written.
                ElseIf OgrenimSekli = "Sabahci" Then

                    ' Only "Giris", "Cikis" and "Ogretmen" are handled. Another ZilTipi leaves
                    ' this timetable unchanged.
                    If ZilTipi = "Giris" Then
                        ' Lessons run from Ders_1 to Ders_15. A Ders outside that range matches no
                        ' case and the schedule is left unchanged. The same applies to the other
                        ' eight lookups below.
                        Select Case (Ders)
                            ' Each Case compares the whole string, so "Ders_1" never matches
                            ' "Ders_10" through "Ders_15", and the order of the cases does not
                            ' change the result. Matching follows the project's Option Compare
                            ' setting; under the default Binary setting "ders_1" in lower case
                            ' would match nothing.
                            Case "Ders_1"
                                ' The slot gets the bare name, for example "zil.mp3", not the full
                                ' picked path; it is the same name the copy used inside the music
                                ' folder. A later successful pick for the same slot overwrites
                                ' this value, so the last pick wins.
                                globalMuzik.Sabahci_.Ders_1.Giris.Zil = ZilAdi
                            Case "Ders_2"
                                globalMuzik.Sabahci_.Ders_2.Giris.Zil = ZilAdi
                            Case "Ders_3"
                                globalMuzik.Sabahci_.Ders_3.Giris.Zil = ZilAdi
                            Case "Ders_4"
                                globalMuzik.Sabahci_.Ders_4.Giris.Zil = ZilAdi
                            Case "Ders_5"
                                globalMuzik.Sabahci_.Ders_5.Giris.Zil = ZilAdi
                            Case "Ders_6"
                                globalMuzik.Sabahci_.Ders_6.Giris.Zil = ZilAdi
                            Case "Ders_7"
                                globalMuzik.Sabahci_.Ders_7.Giris.Zil = ZilAdi
                            Case "Ders_8"
                                globalMuzik.Sabahci_.Ders_8.Giris.Zil = ZilAdi
                            Case "Ders_9"
                                globalMuzik.Sabahci_.Ders_9.Giris.Zil = ZilAdi
                            ' Two-digit lessons are listed one by one like the rest. Ders is never
                            ' parsed as a number, so a value such as "Ders_010" matches no case
                            ' even though it names the same lesson number.
                            Case "Ders_10"
                                globalMuzik.Sabahci_.Ders_10.Giris.Zil = ZilAdi
                            Case "Ders_11"
                                globalMuzik.Sabahci_.Ders_11.Giris.Zil = ZilAdi
                            Case "Ders_12"
                                globalMuzik.Sabahci_.Ders_12.Giris.Zil = ZilAdi
                            Case "Ders_13"
                                globalMuzik.Sabahci_.Ders_13.Giris.Zil = ZilAdi
                            Case "Ders_14"
                                globalMuzik.Sabahci_.Ders_14.Giris.Zil = ZilAdi
                            Case "Ders_15"
                                ' After this last case control leaves the Select, skips the
                                ' remaining ElseIf branches and ends the Finally block, so one
                                ' call changes at most one slot.
                                globalMuzik.Sabahci_.Ders_15.Giris.Zil = ZilAdi
                        End Select
                    ElseIf ZilTipi = "Cikis" Then
                        ' Exit bells use the same fifteen keys as the entry bells above. With
                        ' three timetables, three bell kinds and fifteen lessons, one pick can
                        ' target any of 3 × 3 × 15 = 135 slots but writes only one of them.
                        Select Case (Ders)
                            Case "Ders_1"
                                ' Trace: OgrenimSekli "Sabahci", ZilTipi "Cikis", Ders "Ders_1"
                                ' and a picked "C:\Sesler\zil.mp3" that copies without error end
                                ' here, with Sabahci_.Ders_1.Cikis.Zil set to "zil.mp3".
                                globalMuzik.Sabahci_.Ders_1.Cikis.Zil = ZilAdi
                            Case "Ders_2"
                                globalMuzik.Sabahci_.Ders_2.Cikis.Zil = ZilAdi
                            Case "Ders_3"
                                globalMuzik.Sabahci_.Ders_3.Cikis.Zil = ZilAdi
                            Case "Ders_4"
                                globalMuzik.Sabahci_.Ders_4.Cikis.Zil = ZilAdi
                            Case "Ders_5"
                                globalMuzik.Sabahci_.Ders_5.Cikis.Zil = ZilAdi
                            Case "Ders_6"
                                globalMuzik.Sabahci_.Ders_6.Cikis.Zil = ZilAdi
                            Case "Ders_7"
                                globalMuzik.Sabahci_.Ders_7.Cikis.Zil = ZilAdi
                            Case "Ders_8"
                                globalMuzik.Sabahci_.Ders_8.Cikis.Zil = ZilAdi
                            Case "Ders_9"
                                globalMuzik.Sabahci_.Ders_9.Cikis.Zil = ZilAdi
                            ' Trace for a two-digit lesson: "Sabahci", "Cikis", "Ders_10" passes
                            ' the Ders_1 through Ders_9 cases, none of which equals "Ders_10"
                            ' exactly, and stops here.
                            Case "Ders_10"
                                globalMuzik.Sabahci_.Ders_10.Cikis.Zil = ZilAdi
                            Case "Ders_11"
                                globalMuzik.Sabahci_.Ders_11.Cikis.Zil = ZilAdi
                            Case "Ders_12"
                                globalMuzik.Sabahci_.Ders_12.Cikis.Zil = ZilAdi
                            Case "Ders_13"
                                globalMuzik.Sabahci_.Ders_13.Cikis.Zil = ZilAdi
                            Case "Ders_14"
                                globalMuzik.Sabahci_.Ders_14.Cikis.Zil = ZilAdi
                            Case "Ders_15"
                                ' The entry bell of the same lesson is not assigned on this path.
                                ' Entry and exit bells of one lesson are set by separate calls
                                ' with different ZilTipi values.
                                globalMuzik.Sabahci_.Ders_15.Cikis.Zil = ZilAdi
                        End Select
                    ElseIf ZilTipi = "Ogretmen" Then
                        ' Teacher bells reuse the same lesson keys. ZilTipi is tested in the order
                        ' Giris, Cikis, Ogretmen, and because the three literals differ, at most
                        ' one branch can match a given value.
                        Select Case (Ders)
                            Case "Ders_1"
                                ' Like every assignment in these Selects, this runs inside
                                ' Finally, after the Try body has finished and after any Catch has
                                ' already run.
                                globalMuzik.Sabahci_.Ders_1.Ogretmen.Zil = ZilAdi
                            Case "Ders_2"
                                globalMuzik.Sabahci_.Ders_2.Ogretmen.Zil = ZilAdi
                            Case "Ders_3"
                                globalMuzik.Sabahci_.Ders_3.Ogretmen.Zil = ZilAdi
                            Case "Ders_4"
                                globalMuzik.Sabahci_.Ders_4.Ogretmen.Zil = ZilAdi
                            Case "Ders_5"
                                globalMuzik.Sabahci_.Ders_5.Ogretmen.Zil = ZilAdi
                            Case "Ders_6"
                                globalMuzik.Sabahci_.Ders_6.Ogretmen.Zil = ZilAdi
                            Case "Ders_7"
                                globalMuzik.Sabahci_.Ders_7.Ogretmen.Zil = ZilAdi
                            Case "Ders_8"
                                globalMuzik.Sabahci_.Ders_8.Ogretmen.Zil = ZilAdi
                            Case "Ders_9"
                                globalMuzik.Sabahci_.Ders_9.Ogretmen.Zil = ZilAdi
                            Case "Ders_10"
                                globalMuzik.Sabahci_.Ders_10.Ogretmen.Zil = ZilAdi
                            Case "Ders_11"
                                globalMuzik.Sabahci_.Ders_11.Ogretmen.Zil = ZilAdi
                            Case "Ders_12"
                                globalMuzik.Sabahci_.Ders_12.Ogretmen.Zil = ZilAdi
                            Case "Ders_13"
                                globalMuzik.Sabahci_.Ders_13.Ogretmen.Zil = ZilAdi
                            Case "Ders_14"
                                globalMuzik.Sabahci_.Ders_14.Ogretmen.Zil = ZilAdi
                            Case "Ders_15"
                                ' There is no Case Else here or in the other Selects, so an
                                ' unmatched Ders passes without any message to the user.
                                globalMuzik.Sabahci_.Ders_15.Ogretmen.Zil = ZilAdi
                        End Select
                    End If

                ElseIf OgrenimSekli = "Oglenci" Then
                    ' Same mapping as the morning branch, writing into Oglenci_. Any new lesson or
                    ' bell kind has to be added to all three timetables to stay consistent.
                    If ZilTipi = "Giris" Then
                        ' Only OgrenimSekli decides between this block and the morning one; Ders
                        ' and ZilTipi are tested the same way in both.
                        Select Case (Ders)
                            Case "Ders_1"
                                ' Trace: OgrenimSekli "Oglenci", ZilTipi "Giris", Ders "Ders_1"
                                ' after a successful copy reach this line. The morning and weekend
                                ' branches are skipped because the ElseIf chain stops at its first
                                ' match.
                                globalMuzik.Oglenci_.Ders_1.Giris.Zil = ZilAdi
                            Case "Ders_2"
                                globalMuzik.Oglenci_.Ders_2.Giris.Zil = ZilAdi
                            Case "Ders_3"
                                globalMuzik.Oglenci_.Ders_3.Giris.Zil = ZilAdi
                            Case "Ders_4"
                                globalMuzik.Oglenci_.Ders_4.Giris.Zil = ZilAdi
                            Case "Ders_5"
                                globalMuzik.Oglenci_.Ders_5.Giris.Zil = ZilAdi
                            Case "Ders_6"
                                globalMuzik.Oglenci_.Ders_6.Giris.Zil = ZilAdi
                            Case "Ders_7"
                                globalMuzik.Oglenci_.Ders_7.Giris.Zil = ZilAdi
                            Case "Ders_8"
                                globalMuzik.Oglenci_.Ders_8.Giris.Zil = ZilAdi
                            Case "Ders_9"
                                globalMuzik.Oglenci_.Ders_9.Giris.Zil = ZilAdi
                            Case "Ders_10"
                                globalMuzik.Oglenci_.Ders_10.Giris.Zil = ZilAdi
                            Case "Ders_11"
                                globalMuzik.Oglenci_.Ders_11.Giris.Zil = ZilAdi
                            Case "Ders_12"
                                globalMuzik.Oglenci_.Ders_12.Giris.Zil = ZilAdi
                            Case "Ders_13"
                                globalMuzik.Oglenci_.Ders_13.Giris.Zil = ZilAdi
                            Case "Ders_14"
                                globalMuzik.Oglenci_.Ders_14.Giris.Zil = ZilAdi
                            Case "Ders_15"
                                globalMuzik.Oglenci_.Ders_15.Giris.Zil = ZilAdi
                        End Select
                    ElseIf ZilTipi = "Cikis" Then
                        ' The ZilAdi read here is the name set in the Try, because on this path
                        ' the Catch that would set "Boş" did not run.
                        Select Case (Ders)
                            Case "Ders_1"
                                globalMuzik.Oglenci_.Ders_1.Cikis.Zil = ZilAdi
                            Case "Ders_2"
                                globalMuzik.Oglenci_.Ders_2.Cikis.Zil = ZilAdi
                            Case "Ders_3"
                                globalMuzik.Oglenci_.Ders_3.Cikis.Zil = ZilAdi
                            Case "Ders_4"
                                globalMuzik.Oglenci_.Ders_4.Cikis.Zil = ZilAdi
                            Case "Ders_5"
                                globalMuzik.Oglenci_.Ders_5.Cikis.Zil = ZilAdi
                            Case "Ders_6"
                                globalMuzik.Oglenci_.Ders_6.Cikis.Zil = ZilAdi
                            Case "Ders_7"
                                globalMuzik.Oglenci_.Ders_7.Cikis.Zil = ZilAdi
                            Case "Ders_8"
                                globalMuzik.Oglenci_.Ders_8.Cikis.Zil = ZilAdi
                            Case "Ders_9"
                                globalMuzik.Oglenci_.Ders_9.Cikis.Zil = ZilAdi
                            Case "Ders_10"
                                globalMuzik.Oglenci_.Ders_10.Cikis.Zil = ZilAdi
                            Case "Ders_11"
                                globalMuzik.Oglenci_.Ders_11.Cikis.Zil = ZilAdi
                            Case "Ders_12"
                                globalMuzik.Oglenci_.Ders_12.Cikis.Zil = ZilAdi
                            Case "Ders_13"
                                globalMuzik.Oglenci_.Ders_13.Cikis.Zil = ZilAdi
                            Case "Ders_14"
                                globalMuzik.Oglenci_.Ders_14.Cikis.Zil = ZilAdi
                            Case "Ders_15"
                                globalMuzik.Oglenci_.Ders_15.Cikis.Zil = ZilAdi
                        End Select
                    ElseIf ZilTipi = "Ogretmen" Then
                        ' An empty Ders string, like any other value not listed, falls through
                        ' this Select with no write.
                        Select Case (Ders)
                            Case "Ders_1"
                                globalMuzik.Oglenci_.Ders_1.Ogretmen.Zil = ZilAdi
                            Case "Ders_2"
                                globalMuzik.Oglenci_.Ders_2.Ogretmen.Zil = ZilAdi
                            Case "Ders_3"
                                globalMuzik.Oglenci_.Ders_3.Ogretmen.Zil = ZilAdi
                            Case "Ders_4"
                                globalMuzik.Oglenci_.Ders_4.Ogretmen.Zil = ZilAdi
                            Case "Ders_5"
                                globalMuzik.Oglenci_.Ders_5.Ogretmen.Zil = ZilAdi
                            Case "Ders_6"
                                globalMuzik.Oglenci_.Ders_6.Ogretmen.Zil = ZilAdi
                            Case "Ders_7"
                                globalMuzik.Oglenci_.Ders_7.Ogretmen.Zil = ZilAdi
                            Case "Ders_8"
                                globalMuzik.Oglenci_.Ders_8.Ogretmen.Zil = ZilAdi
                            Case "Ders_9"
                                globalMuzik.Oglenci_.Ders_9.Ogretmen.Zil = ZilAdi
                            Case "Ders_10"
                                globalMuzik.Oglenci_.Ders_10.Ogretmen.Zil = ZilAdi
                            Case "Ders_11"
                                globalMuzik.Oglenci_.Ders_11.Ogretmen.Zil = ZilAdi
                            Case "Ders_12"
                                globalMuzik.Oglenci_.Ders_12.Ogretmen.Zil = ZilAdi
                            Case "Ders_13"
                                globalMuzik.Oglenci_.Ders_13.Ogretmen.Zil = ZilAdi
                            Case "Ders_14"
                                globalMuzik.Oglenci_.Ders_14.Ogretmen.Zil = ZilAdi
                            Case "Ders_15"
                                ' Reaching this line means the afternoon branch matched, so the
                                ' weekend branch below is not evaluated for this call.
                                globalMuzik.Oglenci_.Ders_15.Ogretmen.Zil = ZilAdi
                        End Select
                    End If
                ElseIf OgrenimSekli = "Haftasonu" Then

                    ' Same mapping again for Haftasonu_. An unmatched OgrenimSekli falls through
                    ' all three branches and records nothing.
                    If ZilTipi = "Giris" Then
                        ' OgrenimSekli is compared with =, so "haftasonu" in lower case differs
                        ' from "Haftasonu" under the default Binary comparison and reaches none of
                        ' the three branches.
                        Select Case (Ders)
                            Case "Ders_1"
                                ' Trace: "Haftasonu", "Giris", "Ders_1" with a successfully copied
                                ' "okul.wav" set Haftasonu_.Ders_1.Giris.Zil to "okul.wav".
                                globalMuzik.Haftasonu_.Ders_1.Giris.Zil = ZilAdi
                            Case "Ders_2"
                                globalMuzik.Haftasonu_.Ders_2.Giris.Zil = ZilAdi
                            Case "Ders_3"
                                globalMuzik.Haftasonu_.Ders_3.Giris.Zil = ZilAdi
                            Case "Ders_4"
                                globalMuzik.Haftasonu_.Ders_4.Giris.Zil = ZilAdi
                            Case "Ders_5"
                                globalMuzik.Haftasonu_.Ders_5.Giris.Zil = ZilAdi
                            Case "Ders_6"
                                globalMuzik.Haftasonu_.Ders_6.Giris.Zil = ZilAdi
                            Case "Ders_7"
                                globalMuzik.Haftasonu_.Ders_7.Giris.Zil = ZilAdi
                            Case "Ders_8"
                                globalMuzik.Haftasonu_.Ders_8.Giris.Zil = ZilAdi
                            Case "Ders_9"
                                globalMuzik.Haftasonu_.Ders_9.Giris.Zil = ZilAdi
                            Case "Ders_10"
                                globalMuzik.Haftasonu_.Ders_10.Giris.Zil = ZilAdi
                            Case "Ders_11"
                                globalMuzik.Haftasonu_.Ders_11.Giris.Zil = ZilAdi
                            Case "Ders_12"
                                globalMuzik.Haftasonu_.Ders_12.Giris.Zil = ZilAdi
                            Case "Ders_13"
                                globalMuzik.Haftasonu_.Ders_13.Giris.Zil = ZilAdi
                            Case "Ders_14"
                                globalMuzik.Haftasonu_.Ders_14.Giris.Zil = ZilAdi
                            Case "Ders_15"
                                ' The weekend lookups cover the same Ders_1 to Ders_15 range as
                                ' the two other timetables, so each timetable can take a bell for
                                ' every listed lesson.
                                globalMuzik.Haftasonu_.Ders_15.Giris.Zil = ZilAdi
                        End Select
                    ElseIf ZilTipi = "Cikis" Then
                        ' Weekend exit bells, laid out case for case like the Cikis blocks of the
                        ' two other timetables.
                        Select Case (Ders)
                            Case "Ders_1"
                                globalMuzik.Haftasonu_.Ders_1.Cikis.Zil = ZilAdi
                            Case "Ders_2"
                                globalMuzik.Haftasonu_.Ders_2.Cikis.Zil = ZilAdi
                            Case "Ders_3"
                                globalMuzik.Haftasonu_.Ders_3.Cikis.Zil = ZilAdi
                            Case "Ders_4"
                                globalMuzik.Haftasonu_.Ders_4.Cikis.Zil = ZilAdi
                            Case "Ders_5"
                                globalMuzik.Haftasonu_.Ders_5.Cikis.Zil = ZilAdi
                            Case "Ders_6"
                                globalMuzik.Haftasonu_.Ders_6.Cikis.Zil = ZilAdi
                            Case "Ders_7"
                                globalMuzik.Haftasonu_.Ders_7.Cikis.Zil = ZilAdi
                            Case "Ders_8"
                                globalMuzik.Haftasonu_.Ders_8.Cikis.Zil = ZilAdi
                            Case "Ders_9"
                                globalMuzik.Haftasonu_.Ders_9.Cikis.Zil = ZilAdi
                            Case "Ders_10"
                                globalMuzik.Haftasonu_.Ders_10.Cikis.Zil = ZilAdi
                            Case "Ders_11"
                                globalMuzik.Haftasonu_.Ders_11.Cikis.Zil = ZilAdi
                            Case "Ders_12"
                                globalMuzik.Haftasonu_.Ders_12.Cikis.Zil = ZilAdi
                            Case "Ders_13"
                                globalMuzik.Haftasonu_.Ders_13.Cikis.Zil = ZilAdi
                            Case "Ders_14"
                                globalMuzik.Haftasonu_.Ders_14.Cikis.Zil = ZilAdi
                            Case "Ders_15"
                                ' The last exit case; a weekend exit bell for any other Ders value
                                ' is left as it was.
                                globalMuzik.Haftasonu_.Ders_15.Cikis.Zil = ZilAdi
                        End Select
                    ElseIf ZilTipi = "Ogretmen" Then
                        ' Weekend teacher bells, the last of the nine lesson lookups in the
                        ' Finally block.
                        Select Case (Ders)
                            Case "Ders_1"
                                globalMuzik.Haftasonu_.Ders_1.Ogretmen.Zil = ZilAdi
                            Case "Ders_2"
                                globalMuzik.Haftasonu_.Ders_2.Ogretmen.Zil = ZilAdi
                            Case "Ders_3"
                                globalMuzik.Haftasonu_.Ders_3.Ogretmen.Zil = ZilAdi
                            Case "Ders_4"
                                globalMuzik.Haftasonu_.Ders_4.Ogretmen.Zil = ZilAdi
                            Case "Ders_5"
                                globalMuzik.Haftasonu_.Ders_5.Ogretmen.Zil = ZilAdi
                            Case "Ders_6"
                                globalMuzik.Haftasonu_.Ders_6.Ogretmen.Zil = ZilAdi
                            Case "Ders_7"
                                globalMuzik.Haftasonu_.Ders_7.Ogretmen.Zil = ZilAdi
                            Case "Ders_8"
                                globalMuzik.Haftasonu_.Ders_8.Ogretmen.Zil = ZilAdi
                            Case "Ders_9"
                                globalMuzik.Haftasonu_.Ders_9.Ogretmen.Zil = ZilAdi
                            Case "Ders_10"
                                globalMuzik.Haftasonu_.Ders_10.Ogretmen.Zil = ZilAdi
                            Case "Ders_11"
                                globalMuzik.Haftasonu_.Ders_11.Ogretmen.Zil = ZilAdi
                            Case "Ders_12"
                                globalMuzik.Haftasonu_.Ders_12.Ogretmen.Zil = ZilAdi
                            Case "Ders_13"
                                globalMuzik.Haftasonu_.Ders_13.Ogretmen.Zil = ZilAdi
                            Case "Ders_14"
                                globalMuzik.Haftasonu_.Ders_14.Ogretmen.Zil = ZilAdi
                            Case "Ders_15"
                                ' In ZilSec this assignment changes only globalMuzik in memory.
                                ' Besides the copied sound file nothing is written to disk here,
                                ' and the form shows the new name only through the text box filled
                                ' earlier in the Try.
                                globalMuzik.Haftasonu_.Ders_15.Ogretmen.Zil = ZilAdi
                        End Select
                    End If
                End If

            End Try
        Else
            ' On cancel only ZilAdi changes. The text box and the schedule keep whatever they held
            ' before.
            ZilAdi = "Boş"
        End If

    End Sub


End Class
