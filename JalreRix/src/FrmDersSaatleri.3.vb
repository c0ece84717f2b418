' Keeps time-of-day texts held in globalMuzik in step with masked text boxes on the form. The
' TextChanged handlers pass their box, a lesson key from "Ders_1" to "Ders_15" and a slot kind to
' SaatGuncelleSabahci. SaatGuncelleOglenci takes the same arguments. Each of these checks and
' normalises the typed HH:MM text, then hands it to the matching SaatKontrol method. That method
' writes it into one slot of globalMuzik.Sabahci_ or globalMuzik.Oglenci_. Writes happen only once
' KontroleBasla is True, and the Load handler sets it after DersSaatleriniGetir returns, so text
' changes raised before that are not stored.
Partial Public Class FrmDersSaatleri
    Inherits System.Windows.Forms.Form

#Region "SABAHCI"
    ''' <summary>
    ''' Stores one time text into globalMuzik.Sabahci_. SaatTipi picks the Giris, Cikis or Ogretmen
    ''' slot and Ders picks which of the fifteen lessons. An empty string is passed here to clear a
    ''' slot.
    ''' </summary>
    Private Sub SaatKontrolSabahci(ByVal TxtMaske As String, ByVal Ders As String, ByVal SaatTipi As String)
        ' While KontroleBasla is False the call does nothing at all. TextChanged events raised
        ' while the form is still being filled therefore leave globalMuzik untouched.
        If KontroleBasla Then
            ' Only the three kinds "Giris", "Cikis" and "Ogretmen" are handled. Any other SaatTipi
            ' falls through every branch and nothing is written.
            If SaatTipi = "Giris" Then
                ' A Ders value outside "Ders_1" to "Ders_15" matches no Case and is silently
                ' ignored. A new lesson needs a Case added in all three blocks here and in the
                ' Oglenci method.
                Select Case Ders
                    Case "Ders_1"
                        globalMuzik.Sabahci_.Ders_1.Giris.Saat = TxtMaske
                    Case "Ders_2"
                        globalMuzik.Sabahci_.Ders_2.Giris.Saat = TxtMaske
                    Case "Ders_3"
                        globalMuzik.Sabahci_.Ders_3.Giris.Saat = TxtMaske
                    Case "Ders_4"
                        globalMuzik.Sabahci_.Ders_4.Giris.Saat = TxtMaske
                    Case "Ders_5"
                        globalMuzik.Sabahci_.Ders_5.Giris.Saat = TxtMaske
                    Case "Ders_6"
                        globalMuzik.Sabahci_.Ders_6.Giris.Saat = TxtMaske
                    Case "Ders_7"
                        globalMuzik.Sabahci_.Ders_7.Giris.Saat = TxtMaske
                    Case "Ders_8"
                        globalMuzik.Sabahci_.Ders_8.Giris.Saat = TxtMaske
                    Case "Ders_9"
                        globalMuzik.Sabahci_.Ders_9.Giris.Saat = TxtMaske
                    Case "Ders_10"
                        globalMuzik.Sabahci_.Ders_10.Giris.Saat = TxtMaske
                    Case "Ders_11"
                        globalMuzik.Sabahci_.Ders_11.Giris.Saat = TxtMaske
                    Case "Ders_12"
                        globalMuzik.Sabahci_.Ders_12.Giris.Saat = TxtMaske
                    Case "Ders_13"
                        globalMuzik.Sabahci_.Ders_13.Giris.Saat = TxtMaske
                    Case "Ders_14"
                        globalMuzik.Sabahci_.Ders_14.Giris.Saat = TxtMaske
                    Case "Ders_15"
                        globalMuzik.Sabahci_.Ders_15.Giris.Saat = TxtMaske
                End Select
            ElseIf SaatTipi = "Cikis" Then
                Select Case Ders
                    Case "Ders_1"
                        globalMuzik.Sabahci_.Ders_1.Cikis.Saat = TxtMaske
                    Case "Ders_2"
                        globalMuzik.Sabahci_.Ders_2.Cikis.Saat = TxtMaske
                    Case "Ders_3"
                        globalMuzik.Sabahci_.Ders_3.Cikis.Saat = TxtMaske
                    Case "Ders_4"
                        globalMuzik.Sabahci_.Ders_4.Cikis.Saat = TxtMaske
                    Case "Ders_5"
                        globalMuzik.Sabahci_.Ders_5.Cikis.Saat = TxtMaske
                    Case "Ders_6"
                        globalMuzik.Sabahci_.Ders_6.Cikis.Saat = TxtMaske
                    Case "Ders_7"
                        globalMuzik.Sabahci_.Ders_7.Cikis.Saat = TxtMaske
                    Case "Ders_8"
                        globalMuzik.Sabahci_.Ders_8.Cikis.Saat = TxtMaske
                    Case "Ders_9"
                        globalMuzik.Sabahci_.Ders_9.Cikis.Saat = TxtMaske
                    Case "Ders_10"
                        globalMuzik.Sabahci_.Ders_10.Cikis.Saat = TxtMaske
                    Case "Ders_11"
                        globalMuzik.Sabahci_.Ders_11.Cikis.Saat = TxtMaske
                    Case "Ders_12"
                        globalMuzik.Sabahci_.Ders_12.Cikis.Saat = TxtMaske
                    Case "Ders_13"
                        globalMuzik.Sabahci_.Ders_13.Cikis.Saat = TxtMaske
                    Case "Ders_14"
                        globalMuzik.Sabahci_.Ders_14.Cikis.Saat = TxtMaske
                    Case "Ders_15"
                        globalMuzik.Sabahci_.Ders_15.Cikis.Saat = TxtMaske
                End Select
            ElseIf SaatTipi = "Ogretmen" Then
                ' Same fifteen-way mapping as the Giris block, writing the Ogretmen slot instead.
                Select Case Ders
                    Case "Ders_1"
                        globalMuzik.Sabahci_.Ders_1.Ogretmen.Saat = TxtMaske
                    Case "Ders_2"
                        globalMuzik.Sabahci_.Ders_2.Ogretmen.Saat = TxtMaske
                    Case "Ders_3"
                        globalMuzik.Sabahci_.Ders_3.Ogretmen.Saat = TxtMaske
                    Case "Ders_4"
                        globalMuzik.Sabahci_.Ders_4.Ogretmen.Saat = TxtMaske
                    Case "Ders_5"
                        globalMuzik.Sabahci_.Ders_5.Ogretmen.Saat = TxtMaske
                    Case "Ders_6"
                        globalMuzik.Sabahci_.Ders_6.Ogretmen.Saat = TxtMaske
                    Case "Ders_7"
                        globalMuzik.Sabahci_.Ders_7.Ogretmen.Saat = TxtMaske
                    Case "Ders_8"
                        globalMuzik.Sabahci_.Ders_8.Ogretmen.Saat = TxtMaske
                    Case "Ders_9"
                        globalMuzik.Sabahci_.Ders_9.Ogretmen.Saat = TxtMaske
                    Case "Ders_10"
                        globalMuzik.Sabahci_.Ders_10.Ogretmen.Saat = TxtMaske
                    Case "Ders_11"
                        globalMuzik.Sabahci_.Ders_11.Ogretmen.Saat = TxtMaske
                    Case "Ders_12"
                        globalMuzik.Sabahci_.Ders_12.Ogretmen.Saat = TxtMaske
                    Case "Ders_13"
                        globalMuzik.Sabahci_.Ders_13.Ogretmen.Saat = TxtMaske
                    Case "Ders_14"
                        globalMuzik.Sabahci_.Ders_14.Ogretmen.Saat = TxtMaske
                    Case "Ders_15"
                        globalMuzik.Sabahci_.Ders_15.Ogretmen.Saat = TxtMaske
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs on every text change of a box. It parses the hour from characters 0-1 and the minute
    ''' from characters 3-4, rejects values past 24 hours or 60 minutes, and rewrites 24 and 60 as
    ''' the next valid time. Only then does it pass the box's final text to SaatKontrolSabahci.
    ''' Assigning TxtMaske.Text below can raise TextChanged again and re-enter this method with the
    ''' rewritten text.
    ''' </summary>
    Private Sub SaatGuncelleSabahci(ByVal TxtMaske As MaskedTextBox, ByVal Ders As String, ByVal SaatTipi As String)
        Try
            ' Only a full five-character HH:MM text is parsed. Any other text, such as the one Mono
            ' reports with prompt characters while a key is typed, is stored as an empty string,
            ' which clears that slot.
            If TxtMaske.Text.Length = 5 AndAlso Not TxtMaske.Text.Contains(TxtMaske.PromptChar) Then
                Dim Saat, Dakika As Integer
                ' Convert.ToInt16 throws on text that is not a number. Control then jumps to the
                ' Catch below, and no call to SaatKontrolSabahci is made on that path.
                Saat = Convert.ToInt16(TxtMaske.Text.Substring(0, 2))
                Dakika = Convert.ToInt16(TxtMaske.Text.Substring(3, 2))

                ' Exactly 24 and exactly 60 pass this check on purpose, so the two blocks below
                ' can roll them over. For example, "25:00" or "10:61" is rejected here.
                If Saat > 24 Or Dakika > 60 Then
                    ' The box is blanked and the slot cleared before returning, so a rejected time
                    ' never stays stored from an earlier keystroke.
                    TxtMaske.Text = "__:__"
                    SaatKontrolSabahci("", Ders, SaatTipi)
                    Exit Sub
                End If

                ' Hour 24 is shown as 00 with the typed minutes kept. For example, "24:15" becomes
                ' "00:15". Saat itself stays 24, which matters for the minute rollover that
                ' follows.
                If Saat = 24 Then
                    TxtMaske.Text = "00:" & TxtMaske.Text.Substring(3, 2)
                End If

                ' Minute 60 carries into the next hour, wrapping at 24. "09:60" becomes "10:00"
                ' and "23:60" becomes "00:00". For "24:60" the box first reads "00:60", but Saat
                ' is still 24, so (24 + 1) Mod 24 gives 1 and the result is "01:00".
                If Dakika = 60 Then
                    Saat = (Saat + 1) Mod 24
                    ' Pads single-digit hours to two digits so the stored text keeps the HH:MM
                    ' width checked above. For example, 7 gives "07:00".
                    If Saat >= 0 And Saat <= 9 Then
                        TxtMaske.Text = "0" & Saat.ToString & ":00"
                    Else
                        TxtMaske.Text = Saat.ToString & ":00"
                    End If
                End If
                ' Passes the box's current text, not the typed one, so a value rewritten above is
                ' what gets stored.
                SaatKontrolSabahci(TxtMaske.Text, Ders, SaatTipi)
            Else
                SaatKontrolSabahci("", Ders, SaatTipi)
            End If
        Catch ex As Exception
            ' Any failure during parsing or rewriting blanks the box. SaatKontrolSabahci is not
            ' called on this path, so the slot keeps its previous value unless the text change
            ' re-enters and clears it.
            TxtMaske.Text = "__:__"
        End Try
    End Sub
#End Region

#Region "ÖDLENCİ"
    ''' <summary>
    ''' Mirrors SaatKontrolSabahci, but writes into globalMuzik.Oglenci_. It keeps the same
    ''' KontroleBasla gate and the same rule of ignoring unmatched SaatTipi or Ders values.
    ''' </summary>
    Private Sub SaatKontrolOglenci(ByVal TxtMaske As String, ByVal Ders As String, ByVal SaatTipi As String)
        If KontroleBasla Then
            If SaatTipi = "Giris" Then
                Select Case Ders
                    Case "Ders_1"
                        globalMuzik.Oglenci_.Ders_1.Giris.Saat = TxtMaske
                    Case "Ders_2"
                        globalMuzik.Oglenci_.Ders_2.Giris.Saat = TxtMaske
                    Case "Ders_3"
                        globalMuzik.Oglenci_.Ders_3.Giris.Saat = TxtMaske
                    Case "Ders_4"
                        globalMuzik.Oglenci_.Ders_4.Giris.Saat = TxtMaske
                    Case "Ders_5"
                        globalMuzik.Oglenci_.Ders_5.Giris.Saat = TxtMaske
                    Case "Ders_6"
                        globalMuzik.Oglenci_.Ders_6.Giris.Saat = TxtMaske
                    Case "Ders_7"
                        globalMuzik.Oglenci_.Ders_7.Giris.Saat = TxtMaske
                    Case "Ders_8"
                        globalMuzik.Oglenci_.Ders_8.Giris.Saat = TxtMaske
                    Case "Ders_9"
                        globalMuzik.Oglenci_.Ders_9.Giris.Saat = TxtMaske
                    Case "Ders_10"
                        globalMuzik.Oglenci_.Ders_10.Giris.Saat = TxtMaske
                    Case "Ders_11"
                        globalMuzik.Oglenci_.Ders_11.Giris.Saat = TxtMaske
                    Case "Ders_12"
                        globalMuzik.Oglenci_.Ders_12.Giris.Saat = TxtMaske
                    Case "Ders_13"
                        globalMuzik.Oglenci_.Ders_13.Giris.Saat = TxtMaske
                    Case "Ders_14"
                        globalMuzik.Oglenci_.Ders_14.Giris.Saat = TxtMaske
                    Case "Ders_15"
                        globalMuzik.Oglenci_.Ders_15.Giris.Saat = TxtMaske
                End Select
            ElseIf SaatTipi = "Cikis" Then
                Select Case Ders
                    Case "Ders_1"
                        globalMuzik.Oglenci_.Ders_1.Cikis.Saat = TxtMaske
                    Case "Ders_2"
                        globalMuzik.Oglenci_.Ders_2.Cikis.Saat = TxtMaske
                    Case "Ders_3"
                        globalMuzik.Oglenci_.Ders_3.Cikis.Saat = TxtMaske
                    Case "Ders_4"
                        globalMuzik.Oglenci_.Ders_4.Cikis.Saat = TxtMaske
                    Case "Ders_5"
                        globalMuzik.Oglenci_.Ders_5.Cikis.Saat = TxtMaske
                    Case "Ders_6"
                        globalMuzik.Oglenci_.Ders_6.Cikis.Saat = TxtMaske
                    Case "Ders_7"
                        globalMuzik.Oglenci_.Ders_7.Cikis.Saat = TxtMaske
                    Case "Ders_8"
                        globalMuzik.Oglenci_.Ders_8.Cikis.Saat = TxtMaske
                    Case "Ders_9"
                        globalMuzik.Oglenci_.Ders_9.Cikis.Saat = TxtMaske
                    Case "Ders_10"
                        globalMuzik.Oglenci_.Ders_10.Cikis.Saat = TxtMaske
                    Case "Ders_11"
                        globalMuzik.Oglenci_.Ders_11.Cikis.Saat = TxtMaske
                    Case "Ders_12"
                        globalMuzik.Oglenci_.Ders_12.Cikis.Saat = TxtMaske
                    Case "Ders_13"
                        globalMuzik.Oglenci_.Ders_13.Cikis.Saat = TxtMaske
                    Case "Ders_14"
                        globalMuzik.Oglenci_.Ders_14.Cikis.Saat = TxtMaske
                    Case "Ders_15"
                        globalMuzik.Oglenci_.Ders_15.Cikis.Saat = TxtMaske
                End Select
            ElseIf SaatTipi = "Ogretmen" Then
                Select Case Ders
                    Case "Ders_1"
                        globalMuzik.Oglenci_.Ders_1.Ogretmen.Saat = TxtMaske
                    Case "Ders_2"
                        globalMuzik.Oglenci_.Ders_2.Ogretmen.Saat = TxtMaske
                    Case "Ders_3"
                        globalMuzik.Oglenci_.Ders_3.Ogretmen.Saat = TxtMaske
                    Case "Ders_4"
                        globalMuzik.Oglenci_.Ders_4.Ogretmen.Saat = TxtMaske
                    Case "Ders_5"
                        globalMuzik.Oglenci_.Ders_5.Ogretmen.Saat = TxtMaske
                    Case "Ders_6"
                        globalMuzik.Oglenci_.Ders_6.Ogretmen.Saat = TxtMaske
                    Case "Ders_7"
                        globalMuzik.Oglenci_.Ders_7.Ogretmen.Saat = TxtMaske
                    Case "Ders_8"
                        globalMuzik.Oglenci_.Ders_8.Ogretmen.Saat = TxtMaske
                    Case "Ders_9"
                        globalMuzik.Oglenci_.Ders_9.Ogretmen.Saat = TxtMaske
                    Case "Ders_10"
                        globalMuzik.Oglenci_.Ders_10.Ogretmen.Saat = TxtMaske
                    Case "Ders_11"
                        globalMuzik.Oglenci_.Ders_11.Ogretmen.Saat = TxtMaske
                    Case "Ders_12"
                        globalMuzik.Oglenci_.Ders_12.Ogretmen.Saat = TxtMaske
                    Case "Ders_13"
                        globalMuzik.Oglenci_.Ders_13.Ogretmen.Saat = TxtMaske
                    Case "Ders_14"
                        globalMuzik.Oglenci_.Ders_14.Ogretmen.Saat = TxtMaske
                    Case "Ders_15"
                        globalMuzik.Oglenci_.Ders_15.Ogretmen.Saat = TxtMaske
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mirrors SaatGuncelleSabahci step for step, but stores through SaatKontrolOglenci. Both range
    ''' checks and rollovers must be kept the same in the two methods.
    ''' </summary>
    Private Sub SaatGuncelleOglenci(ByVal TxtMaske As MaskedTextBox, ByVal Ders As String, ByVal SaatTipi As String)
        Try
            ' As in the Sabahci version, only a full five-character text without prompt characters
            ' is parsed. Anything else clears the slot through the Else branch.
            If TxtMaske.Text.Length = 5 AndAlso Not TxtMaske.Text.Contains(TxtMaske.PromptChar) Then
                Dim Saat, Dakika As Integer
                Saat = Convert.ToInt16(TxtMaske.Text.Substring(0, 2))
                Dakika = Convert.ToInt16(TxtMaske.Text.Substring(3, 2))

                ' The operands are swapped compared with the Sabahci version, but Or evaluates
                ' both, so the result is the same.
                If Dakika > 60 Or Saat > 24 Then
                    TxtMaske.Text = "__:__"
                    SaatKontrolOglenci("", Ders, SaatTipi)
                    Exit Sub
                End If

                If Saat = 24 Then
                    TxtMaske.Text = "00:" & TxtMaske.Text.Substring(3, 2)
                End If

                If Dakika = 60 Then
                    Saat = (Saat + 1) Mod 24
                    If Saat >= 0 And Saat <= 9 Then
                        TxtMaske.Text = "0" & Saat.ToString & ":00"
                    Else
                        TxtMaske.Text = Saat.ToString & ":00"
                    End If
                End If
                SaatKontrolOglenci(TxtMaske.Text, Ders, SaatTipi)
            Else
                SaatKontrolOglenci("", Ders, SaatTipi)
            End If
        Catch ex As Exception
            TxtMaske.Text = "__:__"
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' The order matters. DersSaatleriniGetir runs while KontroleBasla is not yet set here, and
    ''' only afterwards are text changes allowed to write into globalMuzik.
    ''' </summary>
    Private Sub FrmDersSaatleri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DersSaatleriniGetir()
        ' From this point on, every edit in a time box is validated and written straight into
        ' globalMuzik.
        KontroleBasla = True
    End Sub

#Region "SABAHCI 1.*"
    ''' <summary>
    ''' Each box named txtS0N1 feeds the Giris slot of lesson Ders_N in the Sabahci group. For
    ''' example, txtS011 feeds Ders_1 and txtS061 feeds Ders_6.
    ''' </summary>
    Private Sub txtS011_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS011.TextChanged
        SaatGuncelleSabahci(txtS011, "Ders_1", "Giris")
    End Sub
    ''' <summary>
    ''' Changing the lesson key or slot kind in any of these handlers redirects where that box's
    ''' time is stored.
    ''' </summary>
    Private Sub txtS021_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS021.TextChanged
        SaatGuncelleSabahci(txtS021, "Ders_2", "Giris")
    End Sub
    Private Sub txtS031_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS031.TextChanged
        SaatGuncelleSabahci(txtS031, "Ders_3", "Giris")
    End Sub
    Private Sub txtS041_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS041.TextChanged
        SaatGuncelleSabahci(txtS041, "Ders_4", "Giris")
    End Sub
    Private Sub txtS051_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS051.TextChanged
        SaatGuncelleSabahci(txtS051, "Ders_5", "Giris")
    End Sub
    Private Sub txtS061_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS061.TextChanged
        SaatGuncelleSabahci(txtS061, "Ders_6", "Giris")
    End Sub
#End Region

End Class
