Partial Public Class FrmDersSaatleri
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextChanged fires on every keystroke and also whenever code assigns Text.
    ''' SaatGuncelleSabahci therefore receives each intermediate state of the mask, not only the
    ''' finished time, and any code that fills these boxes from stored values also passes through
    ''' this call.
    ''' </summary>
    Private Sub txtS071_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS071.TextChanged
        ' The lesson key drops the leading zero of the box name: txtS071 sends "Ders_7", not
        ' "Ders_07". Keys run "Ders_1" to "Ders_15" without padding.
        SaatGuncelleSabahci(Me.txtS071, "Ders_7", "Giris")
    End Sub

    Private Sub txtS081_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS081.TextChanged
        ' Passing Me.txtS081 rather than sender means a copied handler that keeps the old box name
        ' would parse and rewrite the wrong box. The box, the lesson key and the Handles clause
        ' must all name the same lesson.
        SaatGuncelleSabahci(Me.txtS081, "Ders_8", "Giris")
    End Sub

    Private Sub txtS091_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS091.TextChanged
        ' Typing "07:60" here gives Saat 7 and Dakika 60, and the carry makes (7 + 1) Mod 24 = 8,
        ' so the box shows "08:00". Setting that text re-enters this handler, so "08:00" is stored
        ' in Sabahci_.Ders_9.Giris.Saat by the inner call and again by the outer one.
        SaatGuncelleSabahci(Me.txtS091, "Ders_9", "Giris")
    End Sub

    ''' <summary>
    ''' From lesson 10 on, the lesson number takes two digits of the name: txtS101 is "10" followed
    ''' by column digit 1.
    ''' </summary>
    Private Sub txtS101_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS101.TextChanged
        ' "Ders_10" must be spelled exactly; a key such as "Ders_010" matches no Case label, so
        ' the box still shows the corrected time while nothing is stored and no error appears.
        SaatGuncelleSabahci(Me.txtS101, "Ders_10", "Giris")
    End Sub

    Private Sub txtS111_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS111.TextChanged
        ' With "24:15" the hour branch rewrites the box to "00:15", which re-enters this handler.
        ' The value stored for lesson 11 entry is therefore "00:15", not the typed text.
        SaatGuncelleSabahci(Me.txtS111, "Ders_11", "Giris")
    End Sub

    Private Sub txtS121_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS121.TextChanged
        ' "25:00" passes the length check but fails the limit check, so the box is reset to the
        ' empty mask and an empty string is stored for lesson 12 entry.
        SaatGuncelleSabahci(Me.txtS121, "Ders_12", "Giris")
    End Sub

    Private Sub txtS131_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS131.TextChanged
        ' Until Load sets KontroleBasla, text put into this box is still parsed and corrected, but
        ' SaatKontrolSabahci writes nothing into the schedule.
        SaatGuncelleSabahci(Me.txtS131, "Ders_13", "Giris")
    End Sub

    Private Sub txtS141_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS141.TextChanged
        ' A half-typed time that still holds prompt characters clears the lesson 14 entry slot to
        ' an empty string. The slot is filled again when the last digit completes the mask.
        SaatGuncelleSabahci(Me.txtS141, "Ders_14", "Giris")
    End Sub

    Private Sub txtS151_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS151.TextChanged
        ' Ders_15 is the highest key the Case lists accept, so a sixteenth lesson would need new
        ' Case arms for all three time types in SaatKontrolSabahci as well as a new box and
        ' handler.
        SaatGuncelleSabahci(Me.txtS151, "Ders_15", "Giris")
    End Sub


    ''' <summary>
    ''' Morning Ogretmen handlers start here at lesson 2. The morning lesson 1 Ogretmen time comes
    ''' from MaskedTextBox145, near the end of the class.
    ''' </summary>
    Private Sub txtS022_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS022.TextChanged
        ' Column digit 2 marks Ogretmen, so txtS022 is lesson 2 and txtS152 is lesson 15, with the
        ' lesson number still in the middle of the name.
        SaatGuncelleSabahci(Me.txtS022, "Ders_2", "Ogretmen")
    End Sub

    Private Sub txtS032_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS032.TextChanged
        ' Ogretmen times go through the same HH:MM checks as entry and exit times, so "09:60" here
        ' is stored as "10:00" under Ders_3 Ogretmen.
        SaatGuncelleSabahci(Me.txtS032, "Ders_3", "Ogretmen")
    End Sub

    Private Sub txtS042_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS042.TextChanged
        ' A time type that differs from "Ogretmen" even slightly falls through every branch of
        ' SaatKontrolSabahci. It stores nothing, though the box still shows the corrected text.
        SaatGuncelleSabahci(Me.txtS042, "Ders_4", "Ogretmen")
    End Sub

    Private Sub txtS052_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS052.TextChanged
        SaatGuncelleSabahci(Me.txtS052, "Ders_5", "Ogretmen")
    End Sub

    Private Sub txtS062_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS062.TextChanged
        ' Two handlers aimed at the same lesson and type would overwrite each other's slot on
        ' every keystroke, with the later edit winning.
        SaatGuncelleSabahci(Me.txtS062, "Ders_6", "Ogretmen")
    End Sub

    Private Sub txtS072_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS072.TextChanged
        SaatGuncelleSabahci(Me.txtS072, "Ders_7", "Ogretmen")
    End Sub

    Private Sub txtS082_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS082.TextChanged
        SaatGuncelleSabahci(Me.txtS082, "Ders_8", "Ogretmen")
    End Sub

    Private Sub txtS092_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS092.TextChanged
        ' "24:60" first becomes "00:60", and the re-entry carries it to "01:00". The outer call
        ' then computes (24 + 1) Mod 24 = 1 and also writes "01:00", so both paths store the same
        ' value for lesson 9 Ogretmen.
        SaatGuncelleSabahci(Me.txtS092, "Ders_9", "Ogretmen")
    End Sub

    Private Sub txtS102_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS102.TextChanged
        ' txtS102 reads as lesson "10" plus column digit 2, the Ogretmen column.
        SaatGuncelleSabahci(Me.txtS102, "Ders_10", "Ogretmen")
    End Sub

    Private Sub txtS112_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS112.TextChanged
        SaatGuncelleSabahci(Me.txtS112, "Ders_11", "Ogretmen")
    End Sub

    Private Sub txtS122_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS122.TextChanged
        SaatGuncelleSabahci(Me.txtS122, "Ders_12", "Ogretmen")
    End Sub

    Private Sub txtS132_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS132.TextChanged
        SaatGuncelleSabahci(Me.txtS132, "Ders_13", "Ogretmen")
    End Sub

    Private Sub txtS142_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS142.TextChanged
        SaatGuncelleSabahci(Me.txtS142, "Ders_14", "Ogretmen")
    End Sub

    Private Sub txtS152_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS152.TextChanged
        ' Last morning Ogretmen box. The naming continues with the exit column, whose names end in
        ' 3.
        SaatGuncelleSabahci(Me.txtS152, "Ders_15", "Ogretmen")
    End Sub

    ''' <summary>
    ''' Morning Cikis handlers cover lessons 1 through 15 under the same naming rule. The last digit
    ''' 3 marks the Cikis column, so txtS013 is lesson 1 and txtS153 is lesson 15.
    ''' </summary>
    Private Sub txtS013_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS013.TextChanged
        SaatGuncelleSabahci(Me.txtS013, "Ders_1", "Cikis")
    End Sub

    Private Sub txtS023_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS023.TextChanged
        ' The Cikis branch of SaatKontrolSabahci is chosen by the "Cikis" string alone, so this
        ' value lands in Sabahci_.Ders_2.Cikis.Saat whatever box calls it.
        SaatGuncelleSabahci(Me.txtS023, "Ders_2", "Cikis")
    End Sub

    Private Sub txtS033_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS033.TextChanged
        SaatGuncelleSabahci(Me.txtS033, "Ders_3", "Cikis")
    End Sub

    Private Sub txtS043_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS043.TextChanged
        SaatGuncelleSabahci(Me.txtS043, "Ders_4", "Cikis")
    End Sub

    Private Sub txtS053_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS053.TextChanged
        SaatGuncelleSabahci(Me.txtS053, "Ders_5", "Cikis")
    End Sub

    Private Sub txtS063_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS063.TextChanged
        SaatGuncelleSabahci(Me.txtS063, "Ders_6", "Cikis")
    End Sub

    Private Sub txtS073_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS073.TextChanged
        SaatGuncelleSabahci(Me.txtS073, "Ders_7", "Cikis")
    End Sub

    Private Sub txtS083_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS083.TextChanged
        SaatGuncelleSabahci(Me.txtS083, "Ders_8", "Cikis")
    End Sub

    Private Sub txtS093_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS093.TextChanged
        SaatGuncelleSabahci(Me.txtS093, "Ders_9", "Cikis")
    End Sub

    Private Sub txtS103_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS103.TextChanged
        ' txtS103 reads as lesson "10" plus column digit 3, the lesson 10 exit time.
        SaatGuncelleSabahci(Me.txtS103, "Ders_10", "Cikis")
    End Sub


    Private Sub txtS113_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS113.TextChanged
        SaatGuncelleSabahci(Me.txtS113, "Ders_11", "Cikis")

    End Sub

    Private Sub txtS123_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS123.TextChanged
        SaatGuncelleSabahci(Me.txtS123, "Ders_12", "Cikis")

    End Sub

    Private Sub txtS133_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS133.TextChanged
        SaatGuncelleSabahci(Me.txtS133, "Ders_13", "Cikis")

    End Sub

    Private Sub txtS143_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS143.TextChanged
        SaatGuncelleSabahci(Me.txtS143, "Ders_14", "Cikis")

    End Sub

    Private Sub txtS153_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS153.TextChanged
        ' Counting txtS011 to txtS151, txtS022 to txtS152 with MaskedTextBox145, and txtS013 to
        ' txtS153, the morning has 15 boxes per column, 45 in all.
        SaatGuncelleSabahci(Me.txtS153, "Ders_15", "Cikis")
    End Sub


    'Oglenci genel toptan
    Private Sub MaskedTextBox72_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox72.TextChanged
        ' For afternoon lessons 1 to 12, the Giris box number is 78 minus six times the lesson.
        ' For lesson 4 that gives 78 - 24 = 54, matching MaskedTextBox54 below.
        SaatGuncelleOglenci(Me.MaskedTextBox72, "Ders_1", "Giris")
    End Sub

    Private Sub MaskedTextBox66_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox66.TextChanged
        ' Lesson 2 under the Giris rule gives 78 - 12 = 66.
        SaatGuncelleOglenci(Me.MaskedTextBox66, "Ders_2", "Giris")
    End Sub

    Private Sub MaskedTextBox60_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox60.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox60, "Ders_3", "Giris")
    End Sub

    Private Sub MaskedTextBox54_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox54.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox54, "Ders_4", "Giris")
    End Sub

    Private Sub MaskedTextBox48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox48.TextChanged
        ' Lesson 5 gives 78 - 30 = 48.
        SaatGuncelleOglenci(Me.MaskedTextBox48, "Ders_5", "Giris")
    End Sub

    Private Sub MaskedTextBox42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox42.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox42, "Ders_6", "Giris")
    End Sub

    Private Sub MaskedTextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox36.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox36, "Ders_7", "Giris")
    End Sub

    Private Sub MaskedTextBox30_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox30.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox30, "Ders_8", "Giris")
    End Sub

    Private Sub MaskedTextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox24.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox24, "Ders_9", "Giris")
    End Sub

    Private Sub MaskedTextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox18.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox18, "Ders_10", "Giris")
    End Sub

    Private Sub MaskedTextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox12.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox12, "Ders_11", "Giris")
    End Sub

    Private Sub MaskedTextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox6.TextChanged
        ' Lesson 12 gives 78 - 72 = 6, the smallest Giris number in this run. The next lesson
        ' jumps back up to box 71.
        SaatGuncelleOglenci(Me.MaskedTextBox6, "Ders_12", "Giris")
    End Sub

    ''' <summary>
    ''' Lessons 13 to 15 break that step. Their Giris boxes follow 149 minus six times the lesson:
    ''' lesson 13 gives 149 - 78 = 71, and lesson 15 gives 59.
    ''' </summary>
    Private Sub MaskedTextBox71_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox71.TextChanged
        ' These handlers call SaatGuncelleOglenci, so the same HH:MM rules apply. The values land
        ' in globalMuzik.Oglenci_ and never touch the morning slots that share the same keys.
        SaatGuncelleOglenci(Me.MaskedTextBox71, "Ders_13", "Giris")
    End Sub

    Private Sub MaskedTextBox65_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox65.TextChanged
        ' Lesson 14 gives 149 - 84 = 65.
        SaatGuncelleOglenci(Me.MaskedTextBox65, "Ders_14", "Giris")
    End Sub

    Private Sub MaskedTextBox59_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox59.TextChanged
        ' Lesson 15 gives 149 - 90 = 59, the last afternoon entry box.
        SaatGuncelleOglenci(Me.MaskedTextBox59, "Ders_15", "Giris")
    End Sub


    ''' <summary>
    ''' An afternoon Ogretmen box is always two below the same lesson's Giris box. For example,
    ''' lesson 1 uses 72 for Giris and 70 here, and lesson 13 uses 71 and 69.
    ''' </summary>
    Private Sub MaskedTextBox70_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox70.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox70, "Ders_1", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox64_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox64.TextChanged
        ' Lesson 2 Giris is 66, so its Ogretmen box is 66 - 2 = 64.
        SaatGuncelleOglenci(Me.MaskedTextBox64, "Ders_2", "Ogretmen")

    End Sub

    Private Sub MaskedTextBox58_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox58.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox58, "Ders_3", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox52_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox52.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox52, "Ders_4", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox46_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox46.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox46, "Ders_5", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox40.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox40, "Ders_6", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox34.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox34, "Ders_7", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox28.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox28, "Ders_8", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox22.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox22, "Ders_9", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox16.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox16, "Ders_10", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox10.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox10, "Ders_11", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox4.TextChanged
        ' Lesson 12 Giris is 6, so its Ogretmen box is 6 - 2 = 4.
        SaatGuncelleOglenci(Me.MaskedTextBox4, "Ders_12", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox69_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox69.TextChanged
        ' Lessons 13 to 15 follow the same two-below offset from their Giris boxes 71, 65 and 59.
        SaatGuncelleOglenci(Me.MaskedTextBox69, "Ders_13", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox63_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox63.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox63, "Ders_14", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox57_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox57.TextChanged
        ' 59 - 2 = 57 for lesson 15.
        SaatGuncelleOglenci(Me.MaskedTextBox57, "Ders_15", "Ogretmen")
    End Sub

    ''' <summary>
    ''' An afternoon Cikis box is always four below the same lesson's Giris box. For example, lesson
    ''' 4 is 54 for Giris, 52 for Ogretmen and 50 for Cikis, and lesson 14 is 65, 63 and 61.
    ''' </summary>
    Private Sub MaskedTextBox68_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox68.TextChanged
        ' Lesson 1 Giris is 72, so its Cikis box is 72 - 4 = 68.
        SaatGuncelleOglenci(Me.MaskedTextBox68, "Ders_1", "Cikis")
    End Sub

    Private Sub MaskedTextBox62_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox62.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox62, "Ders_2", "Cikis")
    End Sub

    Private Sub MaskedTextBox56_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox56.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox56, "Ders_3", "Cikis")
    End Sub

    Private Sub MaskedTextBox50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox50.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox50, "Ders_4", "Cikis")
    End Sub

    Private Sub MaskedTextBox44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox44.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox44, "Ders_5", "Cikis")
    End Sub

    Private Sub MaskedTextBox38_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox38.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox38, "Ders_6", "Cikis")
    End Sub

    Private Sub MaskedTextBox32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox32.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox32, "Ders_7", "Cikis")
    End Sub

    Private Sub MaskedTextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox26.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox26, "Ders_8", "Cikis")
    End Sub

    Private Sub MaskedTextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox20.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox20, "Ders_9", "Cikis")
    End Sub

    Private Sub MaskedTextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox14.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox14, "Ders_10", "Cikis")
    End Sub

    Private Sub MaskedTextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox8.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox8, "Ders_11", "Cikis")
    End Sub

    Private Sub MaskedTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox2.TextChanged
        ' Lesson 12 gives 6 - 4 = 2, the lowest box number in the afternoon set.
        SaatGuncelleOglenci(Me.MaskedTextBox2, "Ders_12", "Cikis")
    End Sub

    Private Sub MaskedTextBox67_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox67.TextChanged
        ' Lesson 13 exit is 71 - 4 = 67.
        SaatGuncelleOglenci(Me.MaskedTextBox67, "Ders_13", "Cikis")
    End Sub

    Private Sub MaskedTextBox61_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox61.TextChanged
        SaatGuncelleOglenci(Me.MaskedTextBox61, "Ders_14", "Cikis")
    End Sub

    Private Sub MaskedTextBox55_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox55.TextChanged
        ' 59 - 4 = 55. Lessons 1 to 12 use every even number from 2 to 72, and lessons 13 to 15
        ' use every odd number from 55 to 71, which gives 45 afternoon boxes in all.
        SaatGuncelleOglenci(Me.MaskedTextBox55, "Ders_15", "Cikis")
    End Sub

    ''' <summary>
    ''' This is the only MaskedTextBox handler that calls the morning routine. Changing it to
    ''' SaatGuncelleOglenci would move its value to the afternoon lesson 1 Ogretmen time, which
    ''' MaskedTextBox70 already writes.
    ''' </summary>
    Private Sub MaskedTextBox145_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox145.TextChanged
        ' "13:60" typed here is carried to "14:00" and stored under Sabahci_.Ders_1.Ogretmen, not
        ' in the afternoon schedule.
        SaatGuncelleSabahci(Me.MaskedTextBox145, "Ders_1", "Ogretmen")
    End Sub

    ''' <summary>
    ''' PanelTemizle tears this form down partway through the handler, so the lines after it use
    ''' only FrmMDI and the new local form, never Me or this form's boxes.
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        ' Each click builds a new bell-list form. The local name hides the form's default instance
        ' inside this method, so the lines below act only on this new object.
        Dim FrmDersZilleri As New FrmDersZilleri
        ' Fill docking makes the embedded form follow the panel's size when the main window is
        ' resized.
        FrmDersZilleri.Dock = DockStyle.Fill
        ' A form can only be placed inside another control's Controls collection once TopLevel is
        ' False. Controls.Add throws an ArgumentException for a top-level form, so this line must
        ' stay before the Add.
        FrmDersZilleri.TopLevel = False
        ' This form is among the controls that the panel held before, so it is disposed too.
        PanelTemizle(FrmMDI.PnlIcerik)
        ' Add comes after PanelTemizle, so the new form is not among the controls the panel held
        ' before it was cleared.
        FrmMDI.PnlIcerik.Controls.Add(FrmDersZilleri)
        ' A newly created Form stays hidden until it is shown, and adding it to a panel does not
        ' show it. Visible is therefore set after Add so it appears inside the panel.
        FrmDersZilleri.Visible = True

    End Sub

    ''' <summary>
    ''' This handler saves nothing itself. Times reach globalMuzik only through the TextChanged
    ''' handlers as they are typed.
    ''' </summary>
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        ' Close does not end this handler, so the two main-window calls below still run
        ' afterwards. They must not rely on this form or its boxes.
        Me.Close()
        ' If a FormClosing handler cancels the close, this form stays open, but these two calls
        ' still run because nothing checks the result of Close.
        FrmMDI.GosterGizle(True, True)
        FrmMDI.AktifListeyiGoster()

    End Sub

End Class
