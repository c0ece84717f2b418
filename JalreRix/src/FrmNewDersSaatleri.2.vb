' Moves lesson bell times between the shared TempGlobalMuzik store and the form's masked boxes.
' DersSaatleriniGetir copies every stored time into the boxes: morning (Sabahci_) and afternoon
' (Oglenci_), 15 lessons with three times each. SaatGuncelleSabahci goes the other way for one
' morning box: it normalizes the typed "HH:MM" text and passes it to SaatKontrolSabahci, which
' picks the field by lesson and bell type. In this code only SaatKontrolSabahci writes to the
' store, and only while KontroleBasla is True. Only the morning shift has a write path here.
Imports System.Security.Cryptography

Partial Public Class FrmNewDersSaatleri
    Inherits System.Windows.Forms.Form

#Region " Ders Saatlerini Getir "

    ''' <summary>
    ''' Fills 90 boxes from the store, one assignment per box, in lesson order; it reads the store
    ''' and never writes to it. Each value passes through ToString, so a box shows the stored text
    ''' as it is, for example "08:30", or an empty time when the slot was cleared with "". No range
    ''' check is made here, unlike input that comes through SaatGuncelleSabahci.
    ''' </summary>
    Private Sub DersSaatleriniGetir()
        ' Morning boxes follow the pattern txtS, then the two-digit lesson number, then a column:
        ' 1 for Giris, 2 for Ogretmen and 3 for Cikis. Ders_1's Ogretmen time is the one exception
        ' and goes to MaskedTextBox145.
        txtS011.Text = TempGlobalMuzik.Sabahci_.Ders_1.Giris.Saat.ToString
        MaskedTextBox145.Text = TempGlobalMuzik.Sabahci_.Ders_1.Ogretmen.Saat.ToString
        txtS013.Text = TempGlobalMuzik.Sabahci_.Ders_1.Cikis.Saat.ToString

        txtS021.Text = TempGlobalMuzik.Sabahci_.Ders_2.Giris.Saat.ToString
        txtS022.Text = TempGlobalMuzik.Sabahci_.Ders_2.Ogretmen.Saat.ToString
        txtS023.Text = TempGlobalMuzik.Sabahci_.Ders_2.Cikis.Saat.ToString

        txtS031.Text = TempGlobalMuzik.Sabahci_.Ders_3.Giris.Saat.ToString
        txtS032.Text = TempGlobalMuzik.Sabahci_.Ders_3.Ogretmen.Saat.ToString
        txtS033.Text = TempGlobalMuzik.Sabahci_.Ders_3.Cikis.Saat.ToString

        txtS041.Text = TempGlobalMuzik.Sabahci_.Ders_4.Giris.Saat.ToString
        txtS042.Text = TempGlobalMuzik.Sabahci_.Ders_4.Ogretmen.Saat.ToString
        txtS043.Text = TempGlobalMuzik.Sabahci_.Ders_4.Cikis.Saat.ToString

        txtS051.Text = TempGlobalMuzik.Sabahci_.Ders_5.Giris.Saat.ToString
        txtS052.Text = TempGlobalMuzik.Sabahci_.Ders_5.Ogretmen.Saat.ToString
        txtS053.Text = TempGlobalMuzik.Sabahci_.Ders_5.Cikis.Saat.ToString

        txtS061.Text = TempGlobalMuzik.Sabahci_.Ders_6.Giris.Saat.ToString
        txtS062.Text = TempGlobalMuzik.Sabahci_.Ders_6.Ogretmen.Saat.ToString
        txtS063.Text = TempGlobalMuzik.Sabahci_.Ders_6.Cikis.Saat.ToString

        txtS071.Text = TempGlobalMuzik.Sabahci_.Ders_7.Giris.Saat.ToString
        txtS072.Text = TempGlobalMuzik.Sabahci_.Ders_7.Ogretmen.Saat.ToString
        txtS073.Text = TempGlobalMuzik.Sabahci_.Ders_7.Cikis.Saat.ToString

        txtS081.Text = TempGlobalMuzik.Sabahci_.Ders_8.Giris.Saat.ToString
        txtS082.Text = TempGlobalMuzik.Sabahci_.Ders_8.Ogretmen.Saat.ToString
        txtS083.Text = TempGlobalMuzik.Sabahci_.Ders_8.Cikis.Saat.ToString

        txtS091.Text = TempGlobalMuzik.Sabahci_.Ders_9.Giris.Saat.ToString
        txtS092.Text = TempGlobalMuzik.Sabahci_.Ders_9.Ogretmen.Saat.ToString
        txtS093.Text = TempGlobalMuzik.Sabahci_.Ders_9.Cikis.Saat.ToString

        txtS101.Text = TempGlobalMuzik.Sabahci_.Ders_10.Giris.Saat.ToString
        txtS102.Text = TempGlobalMuzik.Sabahci_.Ders_10.Ogretmen.Saat.ToString
        txtS103.Text = TempGlobalMuzik.Sabahci_.Ders_10.Cikis.Saat.ToString

        txtS111.Text = TempGlobalMuzik.Sabahci_.Ders_11.Giris.Saat.ToString
        txtS112.Text = TempGlobalMuzik.Sabahci_.Ders_11.Ogretmen.Saat.ToString
        txtS113.Text = TempGlobalMuzik.Sabahci_.Ders_11.Cikis.Saat.ToString

        txtS121.Text = TempGlobalMuzik.Sabahci_.Ders_12.Giris.Saat.ToString
        txtS122.Text = TempGlobalMuzik.Sabahci_.Ders_12.Ogretmen.Saat.ToString
        txtS123.Text = TempGlobalMuzik.Sabahci_.Ders_12.Cikis.Saat.ToString

        txtS131.Text = TempGlobalMuzik.Sabahci_.Ders_13.Giris.Saat.ToString
        txtS132.Text = TempGlobalMuzik.Sabahci_.Ders_13.Ogretmen.Saat.ToString
        txtS133.Text = TempGlobalMuzik.Sabahci_.Ders_13.Cikis.Saat.ToString

        txtS141.Text = TempGlobalMuzik.Sabahci_.Ders_14.Giris.Saat.ToString
        txtS142.Text = TempGlobalMuzik.Sabahci_.Ders_14.Ogretmen.Saat.ToString
        txtS143.Text = TempGlobalMuzik.Sabahci_.Ders_14.Cikis.Saat.ToString

        txtS151.Text = TempGlobalMuzik.Sabahci_.Ders_15.Giris.Saat.ToString
        txtS152.Text = TempGlobalMuzik.Sabahci_.Ders_15.Ogretmen.Saat.ToString
        txtS153.Text = TempGlobalMuzik.Sabahci_.Ders_15.Cikis.Saat.ToString

        'OGLENCI
        MaskedTextBox72.Text = TempGlobalMuzik.Oglenci_.Ders_1.Giris.Saat.ToString
        ' Afternoon box numbers do not follow lesson order. Ders_1 to Ders_12 take even-numbered
        ' boxes counting down from MaskedTextBox72 to 2, as Giris, Ogretmen and Cikis in turn; for
        ' example, Ders_2 uses 66, 64 and 62. Ders_13 to Ders_15 take odd numbers from 71 down to
        ' 55, and any change to the form's boxes must keep this mapping.
        MaskedTextBox70.Text = TempGlobalMuzik.Oglenci_.Ders_1.Ogretmen.Saat.ToString
        MaskedTextBox68.Text = TempGlobalMuzik.Oglenci_.Ders_1.Cikis.Saat.ToString

        MaskedTextBox66.Text = TempGlobalMuzik.Oglenci_.Ders_2.Giris.Saat.ToString
        MaskedTextBox64.Text = TempGlobalMuzik.Oglenci_.Ders_2.Ogretmen.Saat.ToString
        MaskedTextBox62.Text = TempGlobalMuzik.Oglenci_.Ders_2.Cikis.Saat.ToString

        MaskedTextBox60.Text = TempGlobalMuzik.Oglenci_.Ders_3.Giris.Saat.ToString
        MaskedTextBox58.Text = TempGlobalMuzik.Oglenci_.Ders_3.Ogretmen.Saat.ToString
        MaskedTextBox56.Text = TempGlobalMuzik.Oglenci_.Ders_3.Cikis.Saat.ToString

        MaskedTextBox54.Text = TempGlobalMuzik.Oglenci_.Ders_4.Giris.Saat.ToString
        MaskedTextBox52.Text = TempGlobalMuzik.Oglenci_.Ders_4.Ogretmen.Saat.ToString
        MaskedTextBox50.Text = TempGlobalMuzik.Oglenci_.Ders_4.Cikis.Saat.ToString

        MaskedTextBox48.Text = TempGlobalMuzik.Oglenci_.Ders_5.Giris.Saat.ToString
        MaskedTextBox46.Text = TempGlobalMuzik.Oglenci_.Ders_5.Ogretmen.Saat.ToString
        MaskedTextBox44.Text = TempGlobalMuzik.Oglenci_.Ders_5.Cikis.Saat.ToString

        MaskedTextBox42.Text = TempGlobalMuzik.Oglenci_.Ders_6.Giris.Saat.ToString
        MaskedTextBox40.Text = TempGlobalMuzik.Oglenci_.Ders_6.Ogretmen.Saat.ToString
        MaskedTextBox38.Text = TempGlobalMuzik.Oglenci_.Ders_6.Cikis.Saat.ToString

        MaskedTextBox36.Text = TempGlobalMuzik.Oglenci_.Ders_7.Giris.Saat.ToString
        MaskedTextBox34.Text = TempGlobalMuzik.Oglenci_.Ders_7.Ogretmen.Saat.ToString
        MaskedTextBox32.Text = TempGlobalMuzik.Oglenci_.Ders_7.Cikis.Saat.ToString

        MaskedTextBox30.Text = TempGlobalMuzik.Oglenci_.Ders_8.Giris.Saat.ToString
        MaskedTextBox28.Text = TempGlobalMuzik.Oglenci_.Ders_8.Ogretmen.Saat.ToString
        MaskedTextBox26.Text = TempGlobalMuzik.Oglenci_.Ders_8.Cikis.Saat.ToString

        MaskedTextBox24.Text = TempGlobalMuzik.Oglenci_.Ders_9.Giris.Saat.ToString
        MaskedTextBox22.Text = TempGlobalMuzik.Oglenci_.Ders_9.Ogretmen.Saat.ToString
        MaskedTextBox20.Text = TempGlobalMuzik.Oglenci_.Ders_9.Cikis.Saat.ToString

        MaskedTextBox18.Text = TempGlobalMuzik.Oglenci_.Ders_10.Giris.Saat.ToString
        MaskedTextBox16.Text = TempGlobalMuzik.Oglenci_.Ders_10.Ogretmen.Saat.ToString
        MaskedTextBox14.Text = TempGlobalMuzik.Oglenci_.Ders_10.Cikis.Saat.ToString

        MaskedTextBox12.Text = TempGlobalMuzik.Oglenci_.Ders_11.Giris.Saat.ToString
        MaskedTextBox10.Text = TempGlobalMuzik.Oglenci_.Ders_11.Ogretmen.Saat.ToString
        MaskedTextBox8.Text = TempGlobalMuzik.Oglenci_.Ders_11.Cikis.Saat.ToString

        MaskedTextBox6.Text = TempGlobalMuzik.Oglenci_.Ders_12.Giris.Saat.ToString
        MaskedTextBox4.Text = TempGlobalMuzik.Oglenci_.Ders_12.Ogretmen.Saat.ToString
        MaskedTextBox2.Text = TempGlobalMuzik.Oglenci_.Ders_12.Cikis.Saat.ToString

        ' The odd-numbered run starts here: Ders_13 uses 71, 69 and 67, right after Ders_12 took
        ' 6, 4 and 2.
        MaskedTextBox71.Text = TempGlobalMuzik.Oglenci_.Ders_13.Giris.Saat.ToString
        MaskedTextBox69.Text = TempGlobalMuzik.Oglenci_.Ders_13.Ogretmen.Saat.ToString
        MaskedTextBox67.Text = TempGlobalMuzik.Oglenci_.Ders_13.Cikis.Saat.ToString

        MaskedTextBox65.Text = TempGlobalMuzik.Oglenci_.Ders_14.Giris.Saat.ToString
        MaskedTextBox63.Text = TempGlobalMuzik.Oglenci_.Ders_14.Ogretmen.Saat.ToString
        MaskedTextBox61.Text = TempGlobalMuzik.Oglenci_.Ders_14.Cikis.Saat.ToString

        MaskedTextBox59.Text = TempGlobalMuzik.Oglenci_.Ders_15.Giris.Saat.ToString
        MaskedTextBox57.Text = TempGlobalMuzik.Oglenci_.Ders_15.Ogretmen.Saat.ToString
        MaskedTextBox55.Text = TempGlobalMuzik.Oglenci_.Ders_15.Cikis.Saat.ToString
    End Sub
#End Region

#Region " Sabahçı Maskeklerin Saatleri "
    ''' <summary>
    ''' Writes a time string into the morning-shift slot chosen by lesson name ("Ders_1" to
    ''' "Ders_15") and bell type ("Giris", "Cikis" or "Ogretmen"). Any other name matches no branch,
    ''' and nothing is written, without an error. Only Sabahci_ is changed here, never Oglenci_.
    ''' A call before KontroleBasla is set changes nothing.
    ''' </summary>
    Private Sub SaatKontrolSabahci(ByVal TxtMaske As String, ByVal Ders As String, ByVal SaatTipi As String)
        ' KontroleBasla is read on every call, so a write requested while it is False is dropped,
        ' not held for later.
        If Not KontroleBasla Then Exit Sub
        ' The outer test picks one of the three fields and the inner Select Case picks one of the
        ' fifteen lessons. For example, ("08:30", "Ders_4", "Cikis") goes to the Cikis branch,
        ' then Case "Ders_4", and sets Sabahci_.Ders_4.Cikis.Saat to "08:30".
        If SaatTipi = "Giris" Then
            Select Case Ders
                Case "Ders_1"
                    ' Each case writes one field, and a case matches the whole name only, so
                    ' "Ders_01" or "Ders_16" matches nothing.
                    TempGlobalMuzik.Sabahci_.Ders_1.Giris.Saat = TxtMaske
                Case "Ders_2"
                    TempGlobalMuzik.Sabahci_.Ders_2.Giris.Saat = TxtMaske
                Case "Ders_3"
                    TempGlobalMuzik.Sabahci_.Ders_3.Giris.Saat = TxtMaske
                Case "Ders_4"
                    TempGlobalMuzik.Sabahci_.Ders_4.Giris.Saat = TxtMaske
                Case "Ders_5"
                    TempGlobalMuzik.Sabahci_.Ders_5.Giris.Saat = TxtMaske
                Case "Ders_6"
                    TempGlobalMuzik.Sabahci_.Ders_6.Giris.Saat = TxtMaske
                Case "Ders_7"
                    TempGlobalMuzik.Sabahci_.Ders_7.Giris.Saat = TxtMaske
                Case "Ders_8"
                    TempGlobalMuzik.Sabahci_.Ders_8.Giris.Saat = TxtMaske
                Case "Ders_9"
                    TempGlobalMuzik.Sabahci_.Ders_9.Giris.Saat = TxtMaske
                Case "Ders_10"
                    TempGlobalMuzik.Sabahci_.Ders_10.Giris.Saat = TxtMaske
                Case "Ders_11"
                    TempGlobalMuzik.Sabahci_.Ders_11.Giris.Saat = TxtMaske
                Case "Ders_12"
                    TempGlobalMuzik.Sabahci_.Ders_12.Giris.Saat = TxtMaske
                Case "Ders_13"
                    TempGlobalMuzik.Sabahci_.Ders_13.Giris.Saat = TxtMaske
                Case "Ders_14"
                    TempGlobalMuzik.Sabahci_.Ders_14.Giris.Saat = TxtMaske
                Case "Ders_15"
                    TempGlobalMuzik.Sabahci_.Ders_15.Giris.Saat = TxtMaske
            End Select
        ElseIf SaatTipi = "Cikis" Then
            ' This is the same fifteen-way choice as above, writing the Cikis field. The text is
            ' stored as given, with no check that it is a time.
            Select Case Ders
                Case "Ders_1"
                    TempGlobalMuzik.Sabahci_.Ders_1.Cikis.Saat = TxtMaske
                Case "Ders_2"
                    TempGlobalMuzik.Sabahci_.Ders_2.Cikis.Saat = TxtMaske
                Case "Ders_3"
                    TempGlobalMuzik.Sabahci_.Ders_3.Cikis.Saat = TxtMaske
                Case "Ders_4"
                    TempGlobalMuzik.Sabahci_.Ders_4.Cikis.Saat = TxtMaske
                Case "Ders_5"
                    TempGlobalMuzik.Sabahci_.Ders_5.Cikis.Saat = TxtMaske
                Case "Ders_6"
                    TempGlobalMuzik.Sabahci_.Ders_6.Cikis.Saat = TxtMaske
                Case "Ders_7"
                    TempGlobalMuzik.Sabahci_.Ders_7.Cikis.Saat = TxtMaske
                Case "Ders_8"
                    TempGlobalMuzik.Sabahci_.Ders_8.Cikis.Saat = TxtMaske
                Case "Ders_9"
                    TempGlobalMuzik.Sabahci_.Ders_9.Cikis.Saat = TxtMaske
                Case "Ders_10"
                    TempGlobalMuzik.Sabahci_.Ders_10.Cikis.Saat = TxtMaske
                Case "Ders_11"
                    TempGlobalMuzik.Sabahci_.Ders_11.Cikis.Saat = TxtMaske
                Case "Ders_12"
                    TempGlobalMuzik.Sabahci_.Ders_12.Cikis.Saat = TxtMaske
                Case "Ders_13"
                    TempGlobalMuzik.Sabahci_.Ders_13.Cikis.Saat = TxtMaske
                Case "Ders_14"
                    TempGlobalMuzik.Sabahci_.Ders_14.Cikis.Saat = TxtMaske
                Case "Ders_15"
                    TempGlobalMuzik.Sabahci_.Ders_15.Cikis.Saat = TxtMaske
            End Select
        ElseIf SaatTipi = "Ogretmen" Then
            ' Ogretmen is the third and last bell type accepted; any other SaatTipi skips all
            ' three Select blocks.
            Select Case Ders
                Case "Ders_1"
                    TempGlobalMuzik.Sabahci_.Ders_1.Ogretmen.Saat = TxtMaske
                Case "Ders_2"
                    TempGlobalMuzik.Sabahci_.Ders_2.Ogretmen.Saat = TxtMaske
                Case "Ders_3"
                    TempGlobalMuzik.Sabahci_.Ders_3.Ogretmen.Saat = TxtMaske
                Case "Ders_4"
                    TempGlobalMuzik.Sabahci_.Ders_4.Ogretmen.Saat = TxtMaske
                Case "Ders_5"
                    TempGlobalMuzik.Sabahci_.Ders_5.Ogretmen.Saat = TxtMaske
                Case "Ders_6"
                    TempGlobalMuzik.Sabahci_.Ders_6.Ogretmen.Saat = TxtMaske
                Case "Ders_7"
                    TempGlobalMuzik.Sabahci_.Ders_7.Ogretmen.Saat = TxtMaske
                Case "Ders_8"
                    TempGlobalMuzik.Sabahci_.Ders_8.Ogretmen.Saat = TxtMaske
                Case "Ders_9"
                    TempGlobalMuzik.Sabahci_.Ders_9.Ogretmen.Saat = TxtMaske
                Case "Ders_10"
                    TempGlobalMuzik.Sabahci_.Ders_10.Ogretmen.Saat = TxtMaske
                Case "Ders_11"
                    TempGlobalMuzik.Sabahci_.Ders_11.Ogretmen.Saat = TxtMaske
                Case "Ders_12"
                    TempGlobalMuzik.Sabahci_.Ders_12.Ogretmen.Saat = TxtMaske
                Case "Ders_13"
                    TempGlobalMuzik.Sabahci_.Ders_13.Ogretmen.Saat = TxtMaske
                Case "Ders_14"
                    TempGlobalMuzik.Sabahci_.Ders_14.Ogretmen.Saat = TxtMaske
                Case "Ders_15"
                    TempGlobalMuzik.Sabahci_.Ders_15.Ogretmen.Saat = TxtMaske
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads one "HH:MM" box, turns hour 24 into 00 and minute 60 into the next full hour, then
    ''' stores the text in the morning shift through SaatKontrolSabahci. Only a five-character text
    ''' with no prompt characters is parsed. Any other text clears the stored time.
    ''' </summary>
    Private Sub SaatGuncelleSabahci(ByVal TxtMaske As MaskedTextBox, ByVal Ders As String, ByVal SaatTipi As String)
        ' An exception anywhere in here, such as one from a part that is not a number, resets the
        ' box. It does not call SaatKontrolSabahci, so the store keeps its previous time for this
        ' slot.
        Try
            Dim Saat As Int32
            Dim Dakik As Int32
            ' A partly typed box still holds prompt characters, so it fails this test and clears
            ' the stored time; no half-typed text is stored from this method.
            If TxtMaske.Text.Length = 5 AndAlso Not TxtMaske.Text.Contains(TxtMaske.PromptChar) Then
                ' The hour is the first two characters and the minute is the two after the colon
                ' at index 3. A part that is not a number makes Convert.ToInt16 throw and lands
                ' in the Catch.
                Saat = Convert.ToInt16(TxtMaske.Text.Substring(0, 2))
                Dakik = Convert.ToInt16(TxtMaske.Text.Substring(3, 2))
                ' The box is reset and the stored time cleared, and nothing more is done here.
                If Saat > 24 Or Dakik > 60 Then
                    ' The limits still let hour 24 and minute 60 through. Input such as "25:10" or
                    ' "12:61" lands here, and the slot ends up empty.
                    TxtMaske.Text = "__:__"
                    SaatKontrolSabahci("", Ders, SaatTipi)
                    Exit Sub
                End If
                ' Hour 24 is rewritten in the box only. Saat itself stays 24, so the minute-60
                ' step below still sees it; for example, "24:15" becomes "00:15" and is stored
                ' that way.
                If Saat = 24 Then
                    TxtMaske.Text = "00" & ":" & TxtMaske.Text.Substring(3, 2)
                End If
                ' Minute 60 rolls into the next hour, and Mod 24 wraps past midnight: "09:60"
                ' gives 10 and "10:00", and "23:60" gives 0 and "00:00". Because Saat was left at
                ' 24 above, "24:60" gives 25 Mod 24 = 1 and ends as "01:00".
                If Dakik = 60 Then
                    Saat = (Saat + 1) Mod 24
                    ' Hours below 10 get a leading zero, so the text keeps the five-character
                    ' HH:MM form that the length test above expects when the box is read again.
                    If Saat >= 0 And Saat <= 9 Then
                        TxtMaske.Text = "0" & Saat.ToString & ":" & "00"
                    Else
                        TxtMaske.Text = Saat.ToString & ":" & "00"
                    End If
                End If
                ' The box text after both rewrites is what gets stored, so the box and the store
                ' hold the same text for this slot whenever KontroleBasla is set.
                SaatKontrolSabahci(TxtMaske.Text, Ders, SaatTipi)
            Else
                ' Text of the wrong length or with prompt characters stores "" in the slot and
                ' leaves the box as typed.
                SaatKontrolSabahci("", Ders, SaatTipi)
            End If
        Catch ex As Exception
            TxtMaske.Text = "__:__"
        End Try
    End Sub
#End Region

End Class
