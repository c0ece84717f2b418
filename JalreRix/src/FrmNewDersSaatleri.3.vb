Partial Public Class FrmNewDersSaatleri
    Inherits System.Windows.Forms.Form

#Region "Ders Saatleri Ekleme Sistemi"

#Region "Ogleci Ek Ders"

    ''' <summary>
    ''' This writes one time string into the afternoon (Oglenci_) schedule slot picked by lesson
    ''' name and time type. Only Ders_1 to Ders_15 and the types "Giris", "Cikis" and "Ogretmen"
    ''' have a case. Any other combination matches nothing and leaves the schedule as it was, so the
    ''' strings the handlers pass must match these cases exactly. A call before KontroleBasla is set
    ''' changes nothing.
    ''' </summary>
    Private Sub SaatKontrolOglenci(ByVal TxtMaske As String, ByVal Ders As String, ByVal SaatTipi As String)
        ' While KontroleBasla is not True the call ends here, yet SaatGuncelleOglenci has already
        ' run its rollover steps by then. A box can therefore still be reformatted, for example
        ' "24:15" shown as "00:15", even though nothing is stored in Oglenci_.
        If Not KontroleBasla Then Exit Sub
        ' SaatTipi picks which of the three times per lesson gets written. The three Select blocks
        ' are the same apart from the field they set.
        If SaatTipi = "Giris" Then
            ' Each Case maps one lesson name to its own named field, with no loop or index. A
            ' lesson added to the schedule needs its own Case line in each of the three blocks,
            ' and the handler's string must match that Case text exactly.
            Select Case Ders
                Case "Ders_1"
                    ' The MaskedTextBox72 handler passes "Ders_1" and "Giris". A completed "13:05"
                    ' typed in that box ends up here as the string "13:05" in
                    ' Oglenci_.Ders_1.Giris.Saat.
                    TempGlobalMuzik.Oglenci_.Ders_1.Giris.Saat = TxtMaske
                Case "Ders_2"
                    TempGlobalMuzik.Oglenci_.Ders_2.Giris.Saat = TxtMaske
                Case "Ders_3"
                    TempGlobalMuzik.Oglenci_.Ders_3.Giris.Saat = TxtMaske
                Case "Ders_4"
                    TempGlobalMuzik.Oglenci_.Ders_4.Giris.Saat = TxtMaske
                Case "Ders_5"
                    TempGlobalMuzik.Oglenci_.Ders_5.Giris.Saat = TxtMaske
                Case "Ders_6"
                    TempGlobalMuzik.Oglenci_.Ders_6.Giris.Saat = TxtMaske
                Case "Ders_7"
                    TempGlobalMuzik.Oglenci_.Ders_7.Giris.Saat = TxtMaske
                Case "Ders_8"
                    TempGlobalMuzik.Oglenci_.Ders_8.Giris.Saat = TxtMaske
                Case "Ders_9"
                    TempGlobalMuzik.Oglenci_.Ders_9.Giris.Saat = TxtMaske
                Case "Ders_10"
                    ' Lessons from Ders_10 on follow the same one-field pattern. Each slot is
                    ' written on its own, and no entry time is compared here with its exit or
                    ' teacher time.
                    TempGlobalMuzik.Oglenci_.Ders_10.Giris.Saat = TxtMaske
                Case "Ders_11"
                    TempGlobalMuzik.Oglenci_.Ders_11.Giris.Saat = TxtMaske
                Case "Ders_12"
                    TempGlobalMuzik.Oglenci_.Ders_12.Giris.Saat = TxtMaske
                Case "Ders_13"
                    TempGlobalMuzik.Oglenci_.Ders_13.Giris.Saat = TxtMaske
                Case "Ders_14"
                    TempGlobalMuzik.Oglenci_.Ders_14.Giris.Saat = TxtMaske
                Case "Ders_15"
                    TempGlobalMuzik.Oglenci_.Ders_15.Giris.Saat = TxtMaske
            End Select

        ElseIf SaatTipi = "Cikis" Then
            ' The exit block writes the same string into Cikis. An empty TxtMaske, which
            ' SaatGuncelleOglenci sends for an incomplete or rejected entry, empties the exit
            ' field in the same way.
            Select Case Ders
                Case "Ders_1"
                    TempGlobalMuzik.Oglenci_.Ders_1.Cikis.Saat = TxtMaske
                Case "Ders_2"
                    TempGlobalMuzik.Oglenci_.Ders_2.Cikis.Saat = TxtMaske
                Case "Ders_3"
                    TempGlobalMuzik.Oglenci_.Ders_3.Cikis.Saat = TxtMaske
                Case "Ders_4"
                    TempGlobalMuzik.Oglenci_.Ders_4.Cikis.Saat = TxtMaske
                Case "Ders_5"
                    TempGlobalMuzik.Oglenci_.Ders_5.Cikis.Saat = TxtMaske
                Case "Ders_6"
                    TempGlobalMuzik.Oglenci_.Ders_6.Cikis.Saat = TxtMaske
                Case "Ders_7"
                    TempGlobalMuzik.Oglenci_.Ders_7.Cikis.Saat = TxtMaske
                Case "Ders_8"
                    TempGlobalMuzik.Oglenci_.Ders_8.Cikis.Saat = TxtMaske
                Case "Ders_9"
                    TempGlobalMuzik.Oglenci_.Ders_9.Cikis.Saat = TxtMaske
                Case "Ders_10"
                    TempGlobalMuzik.Oglenci_.Ders_10.Cikis.Saat = TxtMaske
                Case "Ders_11"
                    TempGlobalMuzik.Oglenci_.Ders_11.Cikis.Saat = TxtMaske
                Case "Ders_12"
                    TempGlobalMuzik.Oglenci_.Ders_12.Cikis.Saat = TxtMaske
                Case "Ders_13"
                    TempGlobalMuzik.Oglenci_.Ders_13.Cikis.Saat = TxtMaske
                Case "Ders_14"
                    TempGlobalMuzik.Oglenci_.Ders_14.Cikis.Saat = TxtMaske
                Case "Ders_15"
                    TempGlobalMuzik.Oglenci_.Ders_15.Cikis.Saat = TxtMaske
            End Select

        ElseIf SaatTipi = "Ogretmen" Then
            ' The teacher block is the one the MaskedTextBox70, MaskedTextBox64 and
            ' MaskedTextBox58 handlers reach, for Ders_1, Ders_2 and Ders_3 in that order.
            Select Case Ders
                Case "Ders_1"
                    TempGlobalMuzik.Oglenci_.Ders_1.Ogretmen.Saat = TxtMaske
                Case "Ders_2"
                    TempGlobalMuzik.Oglenci_.Ders_2.Ogretmen.Saat = TxtMaske
                Case "Ders_3"
                    TempGlobalMuzik.Oglenci_.Ders_3.Ogretmen.Saat = TxtMaske
                Case "Ders_4"
                    TempGlobalMuzik.Oglenci_.Ders_4.Ogretmen.Saat = TxtMaske
                Case "Ders_5"
                    TempGlobalMuzik.Oglenci_.Ders_5.Ogretmen.Saat = TxtMaske
                Case "Ders_6"
                    TempGlobalMuzik.Oglenci_.Ders_6.Ogretmen.Saat = TxtMaske
                Case "Ders_7"
                    TempGlobalMuzik.Oglenci_.Ders_7.Ogretmen.Saat = TxtMaske
                Case "Ders_8"
                    TempGlobalMuzik.Oglenci_.Ders_8.Ogretmen.Saat = TxtMaske
                Case "Ders_9"
                    TempGlobalMuzik.Oglenci_.Ders_9.Ogretmen.Saat = TxtMaske
                Case "Ders_10"
                    TempGlobalMuzik.Oglenci_.Ders_10.Ogretmen.Saat = TxtMaske
                Case "Ders_11"
                    TempGlobalMuzik.Oglenci_.Ders_11.Ogretmen.Saat = TxtMaske
                Case "Ders_12"
                    TempGlobalMuzik.Oglenci_.Ders_12.Ogretmen.Saat = TxtMaske
                Case "Ders_13"
                    TempGlobalMuzik.Oglenci_.Ders_13.Ogretmen.Saat = TxtMaske
                Case "Ders_14"
                    TempGlobalMuzik.Oglenci_.Ders_14.Ogretmen.Saat = TxtMaske
                Case "Ders_15"
                    TempGlobalMuzik.Oglenci_.Ders_15.Ogretmen.Saat = TxtMaske
            End Select

        End If
    End Sub

    ''' <summary>
    ''' This runs from each afternoon box's TextChanged handler. Every assignment to TxtMaske.Text
    ''' below raises TextChanged again, so this method is re-entered with the rewritten text. Any
    ''' rewritten value therefore has to come through a second pass unchanged, as "00:15" and
    ''' "10:00" do, or the box keeps rewriting itself.
    ''' </summary>
    Private Sub SaatGuncelleOglenci(ByVal TxtMaske As MaskedTextBox, ByVal Ders As String, ByVal SaatTipi As String)
        ' The store calls to SaatKontrolOglenci also sit inside this Try. An exception raised
        ' while storing would end in the Catch as well, and the box would be reset to the empty
        ' mask.
        Try
            ' Only a text of exactly five characters, read as HH:MM with the separator at index 2,
            ' and with no prompt characters, is parsed. Any other text takes the Else branch.
            If TxtMaske.Text.Length = 5 AndAlso Not TxtMaske.Text.Contains(TxtMaske.PromptChar) Then
                ' Both values come from Convert.ToInt16 and widen into Integer without loss,
                ' because two digits can give at most 99.
                Dim saatler, dakikalar As Integer
                ' Hours come from characters 0 and 1, and minutes from characters 3 and 4. A
                ' non-numeric pair makes Convert.ToInt16 throw, which lands in the Catch below.
                saatler = Convert.ToInt16(TxtMaske.Text.Substring(0, 2))
                ' For "07:45" this gives saatler 7 and dakikalar 45. The character at index 2 is
                ' never read, so the separator itself is not checked.
                dakikalar = Convert.ToInt16(TxtMaske.Text.Substring(3, 2))

                ' Exactly 24 hours and exactly 60 minutes get through this check and are rolled
                ' over by the two rewrites below.
                If dakikalar > 60 Or saatler > 24 Then
                    ' Both the box and the stored slot are emptied. For example "25:10" or "08:75"
                    ' clears that lesson's time rather than keeping the one stored before.
                    TxtMaske.Text = "__:__"
                    SaatKontrolOglenci("", Ders, SaatTipi)
                    ' Leaving here keeps the rollover steps and the final store from running on
                    ' the numbers of the rejected text, so the empty string just stored stays in
                    ' place.
                    Exit Sub
                End If

                ' This wraps the hour only and keeps the typed minutes, so "24:15" becomes
                ' "00:15". It runs before the minute check and takes the minutes straight from the
                ' text.
                If saatler = 24 Then
                    ' This assignment raises TextChanged, so the method runs again with "00:15".
                    ' That pass stores "00:15", and this outer pass then continues with saatler
                    ' still 24.
                    TxtMaske.Text = "00:" & TxtMaske.Text.Substring(3, 2)
                End If

                ' A full 60 minutes carries into the hour, so "09:60" gives saatler 10 and the
                ' text "10:00".
                If dakikalar = 60 Then
                    ' Mod 24 wraps hour 23 into 0, so "23:60" becomes "00:00". For "24:60",
                    ' saatler is still 24 here and gives 1, so the box ends as "01:00". The nested
                    ' pass reaches the same result from "00:60".
                    saatler = (saatler + 1) Mod 24

                    ' A one-digit hour gets a leading zero, so 7 becomes "07:00". This keeps the
                    ' text five characters long. Without the zero, the re-entered call would see
                    ' four characters and clear the slot.
                    If saatler >= 0 And saatler <= 9 Then
                        TxtMaske.Text = "0" & saatler.ToString & ":00"

                    Else
                        ' Hours 10 to 23 already have two digits, so "15:60" is written as "16:00"
                        ' with no padding and still has five characters.
                        TxtMaske.Text = saatler.ToString & ":00"

                    End If
                End If

                ' This stores the text as it stands after any rewrite, not the parsed numbers. The
                ' schedule then holds the same "HH:MM" string the box shows.
                SaatKontrolOglenci(TxtMaske.Text, Ders, SaatTipi)
            Else
                ' An incomplete or overlong entry stores an empty string, so erasing a box also
                ' clears its slot in the schedule.
                SaatKontrolOglenci("", Ders, SaatTipi)
            End If
        Catch ex As Exception
            ' Any parse failure empties the mask back to "__:__". This path does not write to the
            ' schedule itself.
            TxtMaske.Text = "__:__"

        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Runs through Handles MyBase.Load when the form loads, before the user can type into any box.
    ''' </summary>
    Private Sub FrmDersSaatleri_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each box assignment in DersSaatleriniGetir raises TextChanged and reaches
        ' SaatGuncelleSabahci or SaatGuncelleOglenci. Those calls may reformat a loaded value, but
        ' their store calls return at once because KontroleBasla is not yet True.
        DersSaatleriniGetir()
        ' Set only after DersSaatleriniGetir, so the boxes' setup and the loaded times are not
        ' written back as user edits.
        KontroleBasla = True
    End Sub

#Region "Sabahçı Ders Saatleri"

    ''' <summary>
    ''' Morning box names are txtS, then a two-digit lesson, then a column digit. Column 1 is
    ''' "Giris", 2 is "Ogretmen" and 3 is "Cikis", so txtS151 feeds Ders_15 "Giris". A new box needs
    ''' its own handler that follows the same pattern.
    ''' </summary>
    Private Sub txtS011_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS011.TextChanged
        ' TextChanged fires on every keystroke. A partly typed time still holds prompt characters,
        ' so each keystroke stores an empty string until all four digits are in. Only then is the
        ' time saved to Sabahci_.Ders_1.Giris.
        SaatGuncelleSabahci(txtS011, "Ders_1", "Giris")
    End Sub

    Private Sub txtS021_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS021.TextChanged
        ' The name has lesson 02 and column 1, so this box feeds Sabahci_.Ders_2.Giris. The lesson
        ' number is written into the Ders string by hand and not read from the box name.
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

    Private Sub txtS071_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS071.TextChanged
        SaatGuncelleSabahci(txtS071, "Ders_7", "Giris")
    End Sub

    Private Sub txtS081_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS081.TextChanged
        SaatGuncelleSabahci(txtS081, "Ders_8", "Giris")
    End Sub

    Private Sub txtS091_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS091.TextChanged
        SaatGuncelleSabahci(txtS091, "Ders_9", "Giris")
    End Sub

    Private Sub txtS101_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS101.TextChanged
        ' The lesson part takes two digits, so txtS101 reads as lesson 10 followed by column 1,
        ' not as a single number 101.
        SaatGuncelleSabahci(txtS101, "Ders_10", "Giris")
    End Sub

    Private Sub txtS111_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS111.TextChanged
        SaatGuncelleSabahci(txtS111, "Ders_11", "Giris")
    End Sub

    Private Sub txtS121_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS121.TextChanged
        SaatGuncelleSabahci(txtS121, "Ders_12", "Giris")
    End Sub

    Private Sub txtS131_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS131.TextChanged
        SaatGuncelleSabahci(txtS131, "Ders_13", "Giris")
    End Sub

    Private Sub txtS141_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS141.TextChanged
        SaatGuncelleSabahci(txtS141, "Ders_14", "Giris")
    End Sub

    Private Sub txtS151_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS151.TextChanged
        ' The name has lesson 15 and column 1, so a time such as "11:60" typed here is stored in
        ' Sabahci_.Ders_15.Giris as "12:00".
        SaatGuncelleSabahci(txtS151, "Ders_15", "Giris")
    End Sub

    Private Sub txtS161_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS161.TextChanged
        SaatGuncelleSabahci(txtS161, "Ders_16", "Giris")
    End Sub

    Private Sub txtS171_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS171.TextChanged
        SaatGuncelleSabahci(txtS171, "Ders_17", "Giris")
    End Sub

    Private Sub txtS181_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS181.TextChanged
        SaatGuncelleSabahci(txtS181, "Ders_18", "Giris")
    End Sub

    Private Sub txtS191_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS191.TextChanged
        SaatGuncelleSabahci(txtS191, "Ders_19", "Giris")
    End Sub

    Private Sub txtS201_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS201.TextChanged
        SaatGuncelleSabahci(txtS201, "Ders_20", "Giris")
    End Sub

    Private Sub txtS211_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS211.TextChanged
        SaatGuncelleSabahci(txtS211, "Ders_21", "Giris")
    End Sub

    Private Sub txtS221_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS221.TextChanged
        SaatGuncelleSabahci(txtS221, "Ders_22", "Giris")
    End Sub

    Private Sub txtS231_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS231.TextChanged
        SaatGuncelleSabahci(txtS231, "Ders_23", "Giris")
    End Sub

    Private Sub txtS241_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS241.TextChanged
        SaatGuncelleSabahci(txtS241, "Ders_24", "Giris")
    End Sub

#Region "Ögretmen Ders Saatleri Sabahci"

    ''' <summary>
    ''' This is the teacher-bell column (digit 2) of the morning grid. The first box handled here is
    ''' txtS022, which maps to Ders_2.
    ''' </summary>
    Private Sub txtS022_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS022.TextChanged
        ' The text is checked the same way as in the entry column. Only SaatTipi differs, and it
        ' must read exactly "Ogretmen" to reach the teacher branch of SaatKontrolSabahci.
        SaatGuncelleSabahci(txtS022, "Ders_2", "Ogretmen")
    End Sub

    Private Sub txtS032_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS032.TextChanged
        SaatGuncelleSabahci(txtS032, "Ders_3", "Ogretmen")
    End Sub

    Private Sub txtS042_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS042.TextChanged
        SaatGuncelleSabahci(txtS042, "Ders_4", "Ogretmen")
    End Sub

    Private Sub txtS052_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS052.TextChanged
        SaatGuncelleSabahci(txtS052, "Ders_5", "Ogretmen")
    End Sub

    Private Sub txtS062_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS062.TextChanged
        SaatGuncelleSabahci(txtS062, "Ders_6", "Ogretmen")
    End Sub

    Private Sub txtS072_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS072.TextChanged
        SaatGuncelleSabahci(txtS072, "Ders_7", "Ogretmen")
    End Sub

    Private Sub txtS082_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS082.TextChanged
        SaatGuncelleSabahci(txtS082, "Ders_8", "Ogretmen")
    End Sub

    Private Sub txtS092_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS092.TextChanged
        SaatGuncelleSabahci(txtS092, "Ders_9", "Ogretmen")
    End Sub

    Private Sub txtS102_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS102.TextChanged
        ' The name has lesson 10 and column 2, so this box feeds Sabahci_.Ders_10.Ogretmen.
        SaatGuncelleSabahci(txtS102, "Ders_10", "Ogretmen")
    End Sub

    Private Sub txtS112_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS112.TextChanged
        SaatGuncelleSabahci(txtS112, "Ders_11", "Ogretmen")
    End Sub

    Private Sub txtS122_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS122.TextChanged
        SaatGuncelleSabahci(txtS122, "Ders_12", "Ogretmen")
    End Sub

    Private Sub txtS132_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS132.TextChanged
        SaatGuncelleSabahci(txtS132, "Ders_13", "Ogretmen")
    End Sub

    Private Sub txtS142_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS142.TextChanged
        SaatGuncelleSabahci(txtS142, "Ders_14", "Ogretmen")
    End Sub

    Private Sub txtS152_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS152.TextChanged
        ' Sabahci_.Ders_15.Ogretmen ends up with the box text after the checks, for example
        ' "12:60" stored as "13:00".
        SaatGuncelleSabahci(txtS152, "Ders_15", "Ogretmen")
    End Sub

    Private Sub txtS162_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS162.TextChanged
        SaatGuncelleSabahci(txtS162, "Ders_16", "Ogretmen")
    End Sub

    Private Sub txtS172_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS172.TextChanged
        SaatGuncelleSabahci(txtS172, "Ders_17", "Ogretmen")
    End Sub

    Private Sub txtS182_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS182.TextChanged
        SaatGuncelleSabahci(txtS182, "Ders_18", "Ogretmen")
    End Sub

    Private Sub txtS192_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS192.TextChanged
        SaatGuncelleSabahci(txtS192, "Ders_19", "Ogretmen")
    End Sub

    Private Sub txtS202_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS202.TextChanged
        SaatGuncelleSabahci(txtS202, "Ders_20", "Ogretmen")
    End Sub

    Private Sub txtS212_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS212.TextChanged
        SaatGuncelleSabahci(txtS212, "Ders_21", "Ogretmen")
    End Sub

    Private Sub txtS222_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS222.TextChanged
        SaatGuncelleSabahci(txtS222, "Ders_22", "Ogretmen")
    End Sub

    Private Sub txtS232_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS232.TextChanged
        SaatGuncelleSabahci(txtS232, "Ders_23", "Ogretmen")
    End Sub

    Private Sub txtS242_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS242.TextChanged
        SaatGuncelleSabahci(txtS242, "Ders_24", "Ogretmen")
    End Sub

#End Region

#Region "Cikis Saatleri Sabahci"

    ''' <summary>
    ''' This is the exit column (digit 3) of the morning grid, so txtS013 maps to Ders_1 "Cikis".
    ''' </summary>
    Private Sub txtS013_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS013.TextChanged
        ' Exit times pass through the same checks. An exit typed as "24:00" is rewritten and
        ' stored as "00:00", and "23:61" clears the stored exit time.
        SaatGuncelleSabahci(txtS013, "Ders_1", "Cikis")
    End Sub

    Private Sub txtS023_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS023.TextChanged
        SaatGuncelleSabahci(txtS023, "Ders_2", "Cikis")
    End Sub

    Private Sub txtS033_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS033.TextChanged
        SaatGuncelleSabahci(txtS033, "Ders_3", "Cikis")
    End Sub

    Private Sub txtS043_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS043.TextChanged
        SaatGuncelleSabahci(txtS043, "Ders_4", "Cikis")
    End Sub

    Private Sub txtS053_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS053.TextChanged
        SaatGuncelleSabahci(txtS053, "Ders_5", "Cikis")
    End Sub

    Private Sub txtS063_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS063.TextChanged
        SaatGuncelleSabahci(txtS063, "Ders_6", "Cikis")
    End Sub

    Private Sub txtS073_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS073.TextChanged
        SaatGuncelleSabahci(txtS073, "Ders_7", "Cikis")
    End Sub

    Private Sub txtS083_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS083.TextChanged
        ' The name has lesson 08 and column 3, so this box feeds Sabahci_.Ders_8.Cikis.
        ' DersSaatleriniGetir fills the same box from that field, so loading and editing stay
        ' paired.
        SaatGuncelleSabahci(txtS083, "Ders_8", "Cikis")
    End Sub

    Private Sub txtS093_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS093.TextChanged
        SaatGuncelleSabahci(txtS093, "Ders_9", "Cikis")
    End Sub

    Private Sub txtS103_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS103.TextChanged
        SaatGuncelleSabahci(txtS103, "Ders_10", "Cikis")
    End Sub

    Private Sub txtS113_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS113.TextChanged
        SaatGuncelleSabahci(txtS113, "Ders_11", "Cikis")
    End Sub

    Private Sub txtS123_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS123.TextChanged
        SaatGuncelleSabahci(txtS123, "Ders_12", "Cikis")
    End Sub

    Private Sub txtS133_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS133.TextChanged
        SaatGuncelleSabahci(txtS133, "Ders_13", "Cikis")
    End Sub

    Private Sub txtS143_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS143.TextChanged
        SaatGuncelleSabahci(txtS143, "Ders_14", "Cikis")
    End Sub

    Private Sub txtS153_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS153.TextChanged
        ' This is the exit box for lesson 15 in the morning grid, paired with txtS151 and txtS152
        ' for the entry and teacher times of the same lesson.
        SaatGuncelleSabahci(txtS153, "Ders_15", "Cikis")
    End Sub

    Private Sub txtS163_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS163.TextChanged
        SaatGuncelleSabahci(txtS163, "Ders_16", "Cikis")
    End Sub

    Private Sub txtS173_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS173.TextChanged
        SaatGuncelleSabahci(txtS173, "Ders_17", "Cikis")
    End Sub

    Private Sub txtS183_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS183.TextChanged
        SaatGuncelleSabahci(txtS183, "Ders_18", "Cikis")
    End Sub

    Private Sub txtS193_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS193.TextChanged
        SaatGuncelleSabahci(txtS193, "Ders_19", "Cikis")
    End Sub

    Private Sub txtS203_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS203.TextChanged
        SaatGuncelleSabahci(txtS203, "Ders_20", "Cikis")
    End Sub

    Private Sub txtS213_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS213.TextChanged
        SaatGuncelleSabahci(txtS213, "Ders_21", "Cikis")
    End Sub

    Private Sub txtS223_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS223.TextChanged
        SaatGuncelleSabahci(txtS223, "Ders_22", "Cikis")
    End Sub

    Private Sub txtS233_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS233.TextChanged
        SaatGuncelleSabahci(txtS233, "Ders_23", "Cikis")
    End Sub

    Private Sub txtS243_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS243.TextChanged
        SaatGuncelleSabahci(txtS243, "Ders_24", "Cikis")
    End Sub

#End Region
#End Region

#Region "Ogleci Ders Saatleri"

    ''' <summary>
    ''' Afternoon entry boxes step down by six per lesson. For lessons 1 to 12 the box number is 78
    ''' − 6 × lesson (Ders_1 → 72, Ders_12 → 6). For lessons 13 to 24 it is 149 − 6 × lesson
    ''' (Ders_13 → 71, Ders_24 → 5).
    ''' </summary>
    Private Sub MaskedTextBox72_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox72.TextChanged
        ' Only SaatGuncelleOglenci is called from these afternoon handlers, and it writes only to
        ' Oglenci_. An edit in any afternoon box therefore leaves every morning time as it was.
        SaatGuncelleOglenci(MaskedTextBox72, "Ders_1", "Giris")
    End Sub

    Private Sub MaskedTextBox66_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox66.TextChanged
        ' 78 − 6 × 2 gives 66. The teacher and exit boxes of the same lesson sit at 64 and 62, two
        ' and four below this one, as in DersSaatleriniGetir.
        SaatGuncelleOglenci(MaskedTextBox66, "Ders_2", "Giris")
    End Sub

    Private Sub MaskedTextBox60_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox60.TextChanged
        SaatGuncelleOglenci(MaskedTextBox60, "Ders_3", "Giris")
    End Sub

    Private Sub MaskedTextBox54_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox54.TextChanged
        SaatGuncelleOglenci(MaskedTextBox54, "Ders_4", "Giris")
    End Sub

    Private Sub MaskedTextBox48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox48.TextChanged
        SaatGuncelleOglenci(MaskedTextBox48, "Ders_5", "Giris")
    End Sub

    Private Sub MaskedTextBox42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox42.TextChanged
        SaatGuncelleOglenci(MaskedTextBox42, "Ders_6", "Giris")
    End Sub

    Private Sub MaskedTextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox36.TextChanged
        SaatGuncelleOglenci(MaskedTextBox36, "Ders_7", "Giris")
    End Sub

    Private Sub MaskedTextBox30_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox30.TextChanged
        SaatGuncelleOglenci(MaskedTextBox30, "Ders_8", "Giris")
    End Sub

    Private Sub MaskedTextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox24.TextChanged
        SaatGuncelleOglenci(MaskedTextBox24, "Ders_9", "Giris")
    End Sub

    Private Sub MaskedTextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox18.TextChanged
        SaatGuncelleOglenci(MaskedTextBox18, "Ders_10", "Giris")
    End Sub

    Private Sub MaskedTextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox12.TextChanged
        SaatGuncelleOglenci(MaskedTextBox12, "Ders_11", "Giris")
    End Sub

    Private Sub MaskedTextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox6.TextChanged
        ' 78 − 6 × 12 gives 6, the last even box in the entry column. DersSaatleriniGetir fills
        ' this same box from Oglenci_.Ders_12.Giris.
        SaatGuncelleOglenci(MaskedTextBox6, "Ders_12", "Giris")
    End Sub

    Private Sub MaskedTextBox71_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox71.TextChanged
        ' 149 − 6 × 13 gives 71. From this lesson on, the afternoon boxes take odd numbers
        ' counting down from 71.
        SaatGuncelleOglenci(MaskedTextBox71, "Ders_13", "Giris")
    End Sub

    Private Sub MaskedTextBox65_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox65.TextChanged
        SaatGuncelleOglenci(MaskedTextBox65, "Ders_14", "Giris")
    End Sub

    Private Sub MaskedTextBox59_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox59.TextChanged
        ' 149 − 6 × 15 gives 59. DersSaatleriniGetir loads Oglenci_.Ders_15.Giris into this same
        ' box.
        SaatGuncelleOglenci(MaskedTextBox59, "Ders_15", "Giris")
    End Sub

    Private Sub MaskedTextBox53_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox53.TextChanged
        SaatGuncelleOglenci(MaskedTextBox53, "Ders_16", "Giris")
    End Sub

    Private Sub MaskedTextBox47_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox47.TextChanged
        SaatGuncelleOglenci(MaskedTextBox47, "Ders_17", "Giris")
    End Sub

    Private Sub MaskedTextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox41.TextChanged
        SaatGuncelleOglenci(MaskedTextBox41, "Ders_18", "Giris")
    End Sub

    Private Sub MaskedTextBox35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox35.TextChanged
        SaatGuncelleOglenci(MaskedTextBox35, "Ders_19", "Giris")
    End Sub

    Private Sub MaskedTextBox29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox29.TextChanged
        SaatGuncelleOglenci(MaskedTextBox29, "Ders_20", "Giris")
    End Sub

    Private Sub MaskedTextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox23.TextChanged
        SaatGuncelleOglenci(MaskedTextBox23, "Ders_21", "Giris")
    End Sub

    Private Sub MaskedTextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox17.TextChanged
        SaatGuncelleOglenci(MaskedTextBox17, "Ders_22", "Giris")
    End Sub

    Private Sub MaskedTextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox11.TextChanged
        SaatGuncelleOglenci(MaskedTextBox11, "Ders_23", "Giris")
    End Sub

    Private Sub MaskedTextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox5.TextChanged
        SaatGuncelleOglenci(MaskedTextBox5, "Ders_24", "Giris")
    End Sub

#Region "Cikis Saatleri "

    'yok

#End Region

#Region "Öğretmen Ders Saatleri"

    ''' <summary>
    ''' Afternoon teacher-bell boxes follow 76 − 6 × lesson, giving 70, 64 and 58 for Ders_1 to
    ''' Ders_3.
    ''' </summary>
    Private Sub MaskedTextBox70_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox70.TextChanged
        ' 76 − 6 × 1 gives 70. DersSaatleriniGetir fills this box from Oglenci_.Ders_1.Ogretmen,
        ' so loading and editing use the same box for that slot.
        SaatGuncelleOglenci(MaskedTextBox70, "Ders_1", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox64_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox64.TextChanged
        ' 76 − 6 × 2 gives 64. A rollover such as "12:60" becomes "13:00" here before it is stored
        ' as the Ders_2 teacher time.
        SaatGuncelleOglenci(MaskedTextBox64, "Ders_2", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox58_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox58.TextChanged
        ' 76 − 6 × 3 gives 58, the Ders_3 teacher box that DersSaatleriniGetir also fills from
        ' Oglenci_.Ders_3.Ogretmen.
        SaatGuncelleOglenci(MaskedTextBox58, "Ders_3", "Ogretmen")

    End Sub

#End Region

#End Region


#End Region

End Class
