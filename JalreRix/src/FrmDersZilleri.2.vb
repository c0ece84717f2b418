' Edits which bell is assigned to each lesson's Giris, Ogretmen and Cikis slot, for fifteen
' lessons in two shifts (Sabahci and Oglenci), keeping a grid of text boxes and the shared
' globalMuzik store in step. Each slot button hands its text box and three string keys (lesson,
' slot, shift) to ZilSec. The lesson 1 buttons then read the shared ZilAdi and, when their
' column's check box is ticked, copy it into the other fourteen boxes and store entries. The
' morning check boxes disable the per-lesson buttons of their column, and six clear buttons empty
' one column in both places. Two panels split the shifts, and two buttons replace this form in
' FrmMDI.PnlIcerik with the screen returned by the overridable OncekiEkran or SonrakiEkran.
Partial Public Class FrmDersZilleri
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the bell for the morning lesson 1 Giris slot and, when asked, spreads it down the whole
    ''' Giris column. ZilSec runs first because the fan-out below reads ZilAdi afterwards and uses
    ''' whatever value that shared variable holds once ZilSec returns.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The keys passed here correspond to the member path globalMuzik.Sabahci_.Ders_1.Giris
        ' written in the fan-out below, except that the shift member carries a trailing
        ' underscore.
        ZilSec(TextBox1, "Ders_1", "Giris", "Sabahci")
        ' The copy runs only when CheckBox73 is ticked and ZilAdi is not the literal "Boş". With
        ' the box unticked, or with that value, nothing below runs, and lessons 2–15 keep their
        ' own bells.
        If CheckBox73.Checked = True And ZilAdi <> "Boş" Then
            ' Morning Giris boxes are numbered 3n−2 for lesson n, the same boxes the
            ' Button4…Button43 handlers pass to ZilSec. For example, lesson 8 gives 3×8−2 = 22,
            ' matching Button22_Click. TextBox1, for lesson 1, is not set here; only the ZilSec
            ' call above receives it.
            TextBox4.Text = ZilAdi
            TextBox7.Text = ZilAdi
            TextBox10.Text = ZilAdi
            TextBox13.Text = ZilAdi
            TextBox16.Text = ZilAdi
            TextBox19.Text = ZilAdi
            TextBox22.Text = ZilAdi
            TextBox25.Text = ZilAdi
            TextBox28.Text = ZilAdi
            TextBox31.Text = ZilAdi
            TextBox34.Text = ZilAdi
            TextBox37.Text = ZilAdi
            TextBox40.Text = ZilAdi
            TextBox43.Text = ZilAdi

            ' The store is written for all fifteen lessons, lesson 1 included, so Ders_1.Giris.Zil
            ' ends up equal to ZilAdi here. Screen and store are updated by two separate runs of
            ' assignments, and both have to list the same lessons to stay in step.
            globalMuzik.Sabahci_.Ders_1.Giris.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_2.Giris.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_3.Giris.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_4.Giris.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_5.Giris.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_6.Giris.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_7.Giris.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_8.Giris.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_9.Giris.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_10.Giris.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_11.Giris.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_12.Giris.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_13.Giris.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_14.Giris.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_15.Giris.Zil = ZilAdi
        End If
    End Sub

    ''' <summary>
    ''' The per-lesson Giris handlers for lessons 2–15 only call ZilSec and never fan out.
    ''' CheckBox73_CheckedChanged disables all of them while CheckBox73 is ticked, so in that state
    ''' this column changes only through Button1 or the clear button Button78.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ZilSec(TextBox4, "Ders_2", "Giris", "Sabahci")
    End Sub

    ''' <summary>
    ''' Lesson 3 Giris: the button and the box are both numbered 3×3−2 = 7.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ZilSec(TextBox7, "Ders_3", "Giris", "Sabahci")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ZilSec(TextBox10, "Ders_4", "Giris", "Sabahci")
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ZilSec(TextBox13, "Ders_5", "Giris", "Sabahci")
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ZilSec(TextBox16, "Ders_6", "Giris", "Sabahci")
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ZilSec(TextBox19, "Ders_7", "Giris", "Sabahci")
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ZilSec(TextBox22, "Ders_8", "Giris", "Sabahci")
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ZilSec(TextBox25, "Ders_9", "Giris", "Sabahci")
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ZilSec(TextBox28, "Ders_10", "Giris", "Sabahci")
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        ZilSec(TextBox31, "Ders_11", "Giris", "Sabahci")
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ZilSec(TextBox34, "Ders_12", "Giris", "Sabahci")
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ZilSec(TextBox37, "Ders_13", "Giris", "Sabahci")
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        ZilSec(TextBox40, "Ders_14", "Giris", "Sabahci")
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        ' Last morning Giris row: lesson 15 maps to 3×15−2 = 43 for both the button and the box.
        ZilSec(TextBox43, "Ders_15", "Giris", "Sabahci")
    End Sub

    'Öğretmen

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Morning lesson 1 Ogretmen slot. It follows the pattern of Button1_Click but is keyed on
        ' "Ogretmen" and gated by CheckBox74. Ogretmen boxes are numbered 3n−1, one above the
        ' Giris box of the same lesson, so lesson 1 uses TextBox2.
        ZilSec(TextBox2, "Ders_1", "Ogretmen", "Sabahci")


        ' This test is gated by CheckBox74, not CheckBox73. Each morning column has its own copy
        ' switch, so ticking one leaves the other two columns editable lesson by lesson.
        If CheckBox74.Checked = True And ZilAdi <> "Boş" Then
            ' Boxes 5, 8, …, 44 are lessons 2–15 by 3n−1. For example, lesson 12 gives 3×12−1 =
            ' 35, the box Button35_Click also passes to ZilSec.
            TextBox5.Text = ZilAdi
            TextBox8.Text = ZilAdi
            TextBox11.Text = ZilAdi
            TextBox14.Text = ZilAdi
            TextBox17.Text = ZilAdi
            TextBox20.Text = ZilAdi
            TextBox23.Text = ZilAdi
            TextBox26.Text = ZilAdi
            TextBox29.Text = ZilAdi
            TextBox32.Text = ZilAdi
            TextBox35.Text = ZilAdi
            TextBox38.Text = ZilAdi
            TextBox41.Text = ZilAdi
            TextBox44.Text = ZilAdi

            ' Only the Ogretmen entries of the fifteen lessons are written here; the Giris and
            ' Cikis entries of each lesson are left untouched.
            globalMuzik.Sabahci_.Ders_1.Ogretmen.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_2.Ogretmen.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_3.Ogretmen.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_4.Ogretmen.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_5.Ogretmen.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_6.Ogretmen.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_7.Ogretmen.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_8.Ogretmen.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_9.Ogretmen.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_10.Ogretmen.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_11.Ogretmen.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_12.Ogretmen.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_13.Ogretmen.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_14.Ogretmen.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_15.Ogretmen.Zil = ZilAdi

        End If

    End Sub

    ''' <summary>
    ''' Lessons 2–15 Ogretmen; these are the buttons that CheckBox74 disables and re-enables.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ZilSec(TextBox5, "Ders_2", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ZilSec(TextBox8, "Ders_3", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ZilSec(TextBox11, "Ders_4", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ZilSec(TextBox14, "Ders_5", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ZilSec(TextBox17, "Ders_6", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ZilSec(TextBox20, "Ders_7", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        ZilSec(TextBox23, "Ders_8", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ZilSec(TextBox26, "Ders_9", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ZilSec(TextBox29, "Ders_10", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        ZilSec(TextBox32, "Ders_11", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ZilSec(TextBox35, "Ders_12", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ZilSec(TextBox38, "Ders_13", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        ZilSec(TextBox41, "Ders_14", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        ' Lesson 15 Ogretmen uses 3×15−1 = 44, the last box of the morning Ogretmen column.
        ZilSec(TextBox44, "Ders_15", "Ogretmen", "Sabahci")
    End Sub

    'Çıkış 

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Morning lesson 1 Cikis, gated by CheckBox75. Cikis boxes are numbered 3n, so each
        ' morning row holds Giris, Ogretmen and Cikis in three consecutive boxes: row 1 is 1, 2, 3
        ' and row 15 is 43, 44, 45.
        ZilSec(TextBox3, "Ders_1", "Cikis", "Sabahci")


        ' Same skip rule as the other columns: an unticked CheckBox75, or a ZilAdi of "Boş",
        ' leaves lessons 2–15 as they were.
        If CheckBox75.Checked = True And ZilAdi <> "Boş" Then
            ' Lessons 2–15 follow 3n. For example, lesson 7 gives TextBox21, the box
            ' Button21_Click hands to ZilSec.
            TextBox6.Text = ZilAdi
            TextBox9.Text = ZilAdi
            TextBox12.Text = ZilAdi
            TextBox15.Text = ZilAdi
            TextBox18.Text = ZilAdi
            TextBox21.Text = ZilAdi
            TextBox24.Text = ZilAdi
            TextBox27.Text = ZilAdi
            TextBox30.Text = ZilAdi
            TextBox33.Text = ZilAdi
            TextBox36.Text = ZilAdi
            TextBox39.Text = ZilAdi
            TextBox42.Text = ZilAdi
            TextBox45.Text = ZilAdi

            ' Cikis entries for all fifteen morning lessons, lesson 1 included, receive the same
            ' ZilAdi.
            globalMuzik.Sabahci_.Ders_1.Cikis.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_2.Cikis.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_3.Cikis.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_4.Cikis.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_5.Cikis.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_6.Cikis.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_7.Cikis.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_8.Cikis.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_9.Cikis.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_10.Cikis.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_11.Cikis.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_12.Cikis.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_13.Cikis.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_14.Cikis.Zil = ZilAdi
            globalMuzik.Sabahci_.Ders_15.Cikis.Zil = ZilAdi

        End If

    End Sub

    ''' <summary>
    ''' In the morning Cikis handlers the button number equals the box number, 3n, as in the other
    ''' two morning columns.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ZilSec(TextBox6, "Ders_2", "Cikis", "Sabahci")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ZilSec(TextBox9, "Ders_3", "Cikis", "Sabahci")
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ZilSec(TextBox12, "Ders_4", "Cikis", "Sabahci")
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ZilSec(TextBox15, "Ders_5", "Cikis", "Sabahci")
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ZilSec(TextBox18, "Ders_6", "Cikis", "Sabahci")
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ZilSec(TextBox21, "Ders_7", "Cikis", "Sabahci")
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ZilSec(TextBox24, "Ders_8", "Cikis", "Sabahci")
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ZilSec(TextBox27, "Ders_9", "Cikis", "Sabahci")
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ZilSec(TextBox30, "Ders_10", "Cikis", "Sabahci")
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ZilSec(TextBox33, "Ders_11", "Cikis", "Sabahci")
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        ZilSec(TextBox36, "Ders_12", "Cikis", "Sabahci")
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        ZilSec(TextBox39, "Ders_13", "Cikis", "Sabahci")
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        ZilSec(TextBox42, "Ders_14", "Cikis", "Sabahci")
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        ' Lesson 15 Cikis uses 3×15 = 45, the highest-numbered control of the morning grid.
        ZilSec(TextBox45, "Ders_15", "Cikis", "Sabahci")
    End Sub

    'Öğlenci 

    Private Sub Button144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button144.Click
        ' Afternoon (Oglenci) lesson 1 Giris, gated by CheckBox78. The afternoon grid numbers its
        ' controls downward and pairs buttons with boxes differently from the morning grid, so the
        ' box a button edits cannot always be read from the button number alone.
        ZilSec(TextBox144, "Ders_1", "Giris", "Oglenci")


        ' The afternoon columns use CheckBox78 for Giris, CheckBox77 for Ogretmen and CheckBox76
        ' for Cikis, the reverse of the morning order 73, 74, 75.
        If CheckBox78.Checked = True And ZilAdi <> "Boş" Then
            ' Lessons 2–15 use TextBox(144−n): lesson 2 gives 142 and lesson 15 gives 129.
            ' TextBox143 falls in this numbering but belongs to the afternoon Ogretmen column.
            TextBox142.Text = ZilAdi
            TextBox141.Text = ZilAdi
            TextBox140.Text = ZilAdi
            TextBox139.Text = ZilAdi
            TextBox138.Text = ZilAdi
            TextBox137.Text = ZilAdi
            TextBox136.Text = ZilAdi
            TextBox135.Text = ZilAdi
            TextBox134.Text = ZilAdi
            TextBox133.Text = ZilAdi
            TextBox132.Text = ZilAdi
            TextBox131.Text = ZilAdi
            TextBox130.Text = ZilAdi
            TextBox129.Text = ZilAdi


            ' The afternoon store lives under Oglenci_, so these writes never touch the morning
            ' Sabahci_ entries.
            globalMuzik.Oglenci_.Ders_1.Giris.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_2.Giris.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_3.Giris.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_4.Giris.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_5.Giris.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_6.Giris.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_7.Giris.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_8.Giris.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_9.Giris.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_10.Giris.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_11.Giris.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_12.Giris.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_13.Giris.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_14.Giris.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_15.Giris.Zil = ZilAdi
        End If
    End Sub


    ''' <summary>
    ''' For lessons 2–15 the Giris button is Button(145−n) and its box is TextBox(144−n), one number
    ''' lower. Lesson 2 is Button143 with TextBox142.
    ''' </summary>
    Private Sub Button143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button143.Click
        ZilSec(TextBox142, "Ders_2", "Giris", "Oglenci")
    End Sub

    Private Sub Button142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button142.Click
        ZilSec(TextBox141, "Ders_3", "Giris", "Oglenci")
    End Sub

    Private Sub Button141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button141.Click
        ZilSec(TextBox140, "Ders_4", "Giris", "Oglenci")
    End Sub

    Private Sub Button140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button140.Click
        ZilSec(TextBox139, "Ders_5", "Giris", "Oglenci")
    End Sub

    Private Sub Button139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button139.Click
        ZilSec(TextBox138, "Ders_6", "Giris", "Oglenci")
    End Sub

    Private Sub Button138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button138.Click
        ZilSec(TextBox137, "Ders_7", "Giris", "Oglenci")
    End Sub

    Private Sub Button137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button137.Click
        ZilSec(TextBox136, "Ders_8", "Giris", "Oglenci")
    End Sub

    Private Sub Button136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button136.Click
        ZilSec(TextBox135, "Ders_9", "Giris", "Oglenci")
    End Sub

    Private Sub Button135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button135.Click
        ZilSec(TextBox134, "Ders_10", "Giris", "Oglenci")
    End Sub

    Private Sub Button134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button134.Click
        ZilSec(TextBox133, "Ders_11", "Giris", "Oglenci")
    End Sub

    Private Sub Button133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button133.Click
        ZilSec(TextBox132, "Ders_12", "Giris", "Oglenci")
    End Sub

    Private Sub Button132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button132.Click
        ZilSec(TextBox131, "Ders_13", "Giris", "Oglenci")
    End Sub

    Private Sub Button131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button131.Click
        ZilSec(TextBox130, "Ders_14", "Giris", "Oglenci")
    End Sub

    Private Sub Button130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button130.Click
        ' Lesson 15 afternoon Giris: Button130 with TextBox129, that is 145−15 and 144−15.
        ZilSec(TextBox129, "Ders_15", "Giris", "Oglenci")
    End Sub

    'Öğretmen 

    Private Sub Button120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button120.Click
        ' Afternoon lesson 1 Ogretmen is driven by Button120 and edits TextBox143, not TextBox120.
        ' In every afternoon column the lesson 1 box lies outside the run of boxes used for
        ' lessons 2–15.
        ZilSec(TextBox143, "Ders_1", "Ogretmen", "Oglenci")


        ' TextBox143 is not among the boxes written below; only the ZilSec call above is given it.
        If CheckBox77.Checked = True And ZilAdi <> "Boş" Then
            ' Lessons 2–15 map to TextBox(120−n): lesson 2 gives 118, lesson 9 gives 111 and
            ' lesson 15 gives 105.
            TextBox118.Text = ZilAdi
            TextBox117.Text = ZilAdi
            TextBox116.Text = ZilAdi
            TextBox115.Text = ZilAdi
            TextBox114.Text = ZilAdi
            TextBox113.Text = ZilAdi
            TextBox112.Text = ZilAdi
            TextBox111.Text = ZilAdi
            TextBox110.Text = ZilAdi
            TextBox109.Text = ZilAdi
            TextBox108.Text = ZilAdi
            TextBox107.Text = ZilAdi
            TextBox106.Text = ZilAdi
            TextBox105.Text = ZilAdi


            ' Ogretmen entries of the afternoon shift for all fifteen lessons, lesson 1 included.
            globalMuzik.Oglenci_.Ders_1.Ogretmen.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_2.Ogretmen.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_3.Ogretmen.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_4.Ogretmen.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_5.Ogretmen.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_6.Ogretmen.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_7.Ogretmen.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_8.Ogretmen.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_9.Ogretmen.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_10.Ogretmen.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_11.Ogretmen.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_12.Ogretmen.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_13.Ogretmen.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_14.Ogretmen.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_15.Ogretmen.Zil = ZilAdi
        End If
    End Sub


    ''' <summary>
    ''' For lessons 2–15, Button(121−n) edits TextBox(120−n): Button119 edits TextBox118 for lesson
    ''' 2, and Button106 edits TextBox105 for lesson 15.
    ''' </summary>
    Private Sub Button119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button119.Click
        ZilSec(TextBox118, "Ders_2", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button118.Click
        ZilSec(TextBox117, "Ders_3", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click
        ZilSec(TextBox116, "Ders_4", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116.Click
        ZilSec(TextBox115, "Ders_5", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click
        ZilSec(TextBox114, "Ders_6", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        ZilSec(TextBox113, "Ders_7", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        ZilSec(TextBox112, "Ders_8", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        ZilSec(TextBox111, "Ders_9", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        ZilSec(TextBox110, "Ders_10", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        ZilSec(TextBox109, "Ders_11", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click
        ZilSec(TextBox108, "Ders_12", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        ZilSec(TextBox107, "Ders_13", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        ZilSec(TextBox106, "Ders_14", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        ZilSec(TextBox105, "Ders_15", "Ogretmen", "Oglenci")
    End Sub

    'Öğlenci Çıkış 

    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        ' Afternoon lesson 1 Cikis: Button96 edits TextBox119, and the copy is gated by
        ' CheckBox76.
        ZilSec(TextBox119, "Ders_1", "Cikis", "Oglenci")


        If CheckBox76.Checked = True And ZilAdi <> "Boş" Then
            ' Lessons 2–15 map to TextBox(97−n): lesson 2 gives 95 and lesson 15 gives 82. Here
            ' button and box numbers coincide again; for example, Button88_Click passes TextBox88
            ' for lesson 9.
            TextBox95.Text = ZilAdi
            TextBox94.Text = ZilAdi
            TextBox93.Text = ZilAdi
            TextBox92.Text = ZilAdi
            TextBox91.Text = ZilAdi
            TextBox90.Text = ZilAdi
            TextBox89.Text = ZilAdi
            TextBox88.Text = ZilAdi
            TextBox87.Text = ZilAdi
            TextBox86.Text = ZilAdi
            TextBox85.Text = ZilAdi
            TextBox84.Text = ZilAdi
            TextBox83.Text = ZilAdi
            TextBox82.Text = ZilAdi


            ' Cikis entries of the afternoon shift for all fifteen lessons receive the same
            ' ZilAdi.
            globalMuzik.Oglenci_.Ders_1.Cikis.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_2.Cikis.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_3.Cikis.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_4.Cikis.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_5.Cikis.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_6.Cikis.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_7.Cikis.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_8.Cikis.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_9.Cikis.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_10.Cikis.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_11.Cikis.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_12.Cikis.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_13.Cikis.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_14.Cikis.Zil = ZilAdi
            globalMuzik.Oglenci_.Ders_15.Cikis.Zil = ZilAdi
        End If
    End Sub


    ''' <summary>
    ''' The per-lesson afternoon Cikis handlers only call ZilSec; the fan-out happens only in
    ''' Button96_Click.
    ''' </summary>
    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        ZilSec(TextBox95, "Ders_2", "Cikis", "Oglenci")
    End Sub

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        ZilSec(TextBox94, "Ders_3", "Cikis", "Oglenci")
    End Sub

    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        ZilSec(TextBox93, "Ders_4", "Cikis", "Oglenci")
    End Sub

    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        ZilSec(TextBox92, "Ders_5", "Cikis", "Oglenci")
    End Sub

    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        ZilSec(TextBox91, "Ders_6", "Cikis", "Oglenci")
    End Sub

    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        ZilSec(TextBox90, "Ders_7", "Cikis", "Oglenci")
    End Sub

    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        ZilSec(TextBox89, "Ders_8", "Cikis", "Oglenci")
    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        ZilSec(TextBox88, "Ders_9", "Cikis", "Oglenci")
    End Sub

    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        ZilSec(TextBox87, "Ders_10", "Cikis", "Oglenci")
    End Sub

    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        ZilSec(TextBox86, "Ders_11", "Cikis", "Oglenci")
    End Sub

    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        ZilSec(TextBox85, "Ders_12", "Cikis", "Oglenci")
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        ZilSec(TextBox84, "Ders_13", "Cikis", "Oglenci")
    End Sub

    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        ZilSec(TextBox83, "Ders_14", "Cikis", "Oglenci")
    End Sub

    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        ZilSec(TextBox82, "Ders_15", "Cikis", "Oglenci")
    End Sub

    ''' <summary>
    ''' Locks or unlocks the morning Giris buttons for lessons 2–15, so that while copying is on
    ''' those lessons can only follow lesson 1. Unticking restores the buttons but not any earlier
    ''' bells: the copied names stay in the boxes and in globalMuzik.
    ''' </summary>
    Private Sub CheckBox73_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox73.CheckedChanged
        ' Button1 is not disabled in this branch because it is the button that performs the copy.
        If CheckBox73.Checked Then
            Button4.Enabled = False
            Button7.Enabled = False
            Button10.Enabled = False
            Button13.Enabled = False
            Button16.Enabled = False
            Button19.Enabled = False
            Button22.Enabled = False
            Button25.Enabled = False
            Button28.Enabled = False
            Button31.Enabled = False
            Button34.Enabled = False
            Button37.Enabled = False
            Button40.Enabled = False
            Button43.Enabled = False
        ElseIf Not CheckBox73.Checked Then
            ' This branch runs for every unticked state, since ElseIf Not Checked is reached
            ' exactly when the first test fails.
            Button1.Enabled = True
            Button4.Enabled = True
            Button7.Enabled = True
            Button10.Enabled = True
            Button13.Enabled = True
            Button16.Enabled = True
            Button19.Enabled = True
            Button22.Enabled = True
            Button25.Enabled = True
            Button28.Enabled = True
            Button31.Enabled = True
            Button34.Enabled = True
            Button37.Enabled = True
            Button40.Enabled = True
            Button43.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Does the same for the morning Ogretmen buttons 5, 8, …, 44 (3n−1, lessons 2–15). Button2 is
    ''' not touched in either branch.
    ''' </summary>
    Private Sub CheckBox74_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox74.CheckedChanged
        If CheckBox74.Checked Then
            Button5.Enabled = False
            Button8.Enabled = False
            Button11.Enabled = False
            Button14.Enabled = False
            Button17.Enabled = False
            Button20.Enabled = False
            Button23.Enabled = False
            Button26.Enabled = False
            Button29.Enabled = False
            Button32.Enabled = False
            Button35.Enabled = False
            Button38.Enabled = False
            Button41.Enabled = False
            Button44.Enabled = False
        ElseIf Not CheckBox74.Checked Then
            Button5.Enabled = True
            Button8.Enabled = True
            Button11.Enabled = True
            Button14.Enabled = True
            Button17.Enabled = True
            Button20.Enabled = True
            Button23.Enabled = True
            Button26.Enabled = True
            Button29.Enabled = True
            Button32.Enabled = True
            Button35.Enabled = True
            Button38.Enabled = True
            Button41.Enabled = True
            Button44.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Does the same for the morning Cikis buttons 6, 9, …, 45 (3n, lessons 2–15). Button3 is not
    ''' touched in either branch.
    ''' </summary>
    Private Sub CheckBox75_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox75.CheckedChanged
        If CheckBox75.Checked Then
            Button6.Enabled = False
            Button9.Enabled = False
            Button12.Enabled = False
            Button15.Enabled = False
            Button18.Enabled = False
            Button21.Enabled = False
            Button24.Enabled = False
            Button27.Enabled = False
            Button30.Enabled = False
            Button33.Enabled = False
            Button36.Enabled = False
            Button39.Enabled = False
            Button42.Enabled = False
            Button45.Enabled = False
        ElseIf Not CheckBox75.Checked Then
            Button6.Enabled = True
            Button9.Enabled = True
            Button12.Enabled = True
            Button15.Enabled = True
            Button18.Enabled = True
            Button21.Enabled = True
            Button24.Enabled = True
            Button27.Enabled = True
            Button30.Enabled = True
            Button33.Enabled = True
            Button36.Enabled = True
            Button39.Enabled = True
            Button42.Enabled = True
            Button45.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The two shift panels are shown one at a time, as in FrmAnonsYayinlari. Button46 (morning
    ''' Geri) and Button49 (afternoon İleri) leave the screen for OncekiEkran and SonrakiEkran.
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        ' Both Visible flags are set on each click, so after this handler exactly one shift panel
        ' is shown, whatever state the panels were in before.
        PnlSabahDersZili.Visible = False
        PnlOglenDersZili.Visible = True
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        ' Returns to the morning panel with the same two assignments, in reverse.
        PnlSabahDersZili.Visible = True
        PnlOglenDersZili.Visible = False
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        ' OncekiEkran runs before EkranaGec, so the target form is created while this screen is
        ' still hosted. An override changes the target without changing this handler.
        EkranaGec(OncekiEkran())
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        ' Same step forward, using SonrakiEkran.
        EkranaGec(SonrakiEkran())
    End Sub

    ''' <summary>
    ''' The screen before this one in the program edit chain. FrmNewDersZilleri overrides it.
    ''' </summary>
    Protected Overridable Function OncekiEkran() As Form
        ' A new instance is built on each call; nothing on this form keeps or reuses a previous
        ' screen.
        Return New FrmDersSaatleri
    End Function

    ''' <summary>
    ''' The screen after this one in the program edit chain. FrmNewDersZilleri overrides it.
    ''' </summary>
    Protected Overridable Function SonrakiEkran() As Form
        ' Also a new instance on each call.
        Return New FrmAnonsYayinlari
    End Function

    ''' <summary>
    ''' Hosts frm in FrmMDI.PnlIcerik in place of this screen, with the same steps as
    ''' FrmAnonsYayinlari's BtnGeri. TopLevel must be False before the form is added.
    ''' </summary>
    Private Sub EkranaGec(ByVal frm As Form)
        ' Dock is set before the form joins the panel, so the form fills PnlIcerik from its first
        ' layout.
        frm.Dock = DockStyle.Fill
        frm.TopLevel = False
        ' PanelTemizle runs on the panel before Add, so whatever it does to the panel's existing
        ' controls does not affect frm.
        PanelTemizle(FrmMDI.PnlIcerik)
        FrmMDI.PnlIcerik.Controls.Add(frm)
        ' A form hosted as a child control stays hidden until it is shown, so Visible is set last,
        ' after the form has a parent.
        frm.Visible = True
    End Sub

    ''' <summary>
    ''' Clears the morning Giris column, both the boxes and the stored bells.
    ''' </summary>
    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        ' The boxes are set to an empty string, not to "Boş". The check box and the Enabled state
        ' of the buttons are left as they are, so with CheckBox73 ticked the buttons for lessons
        ' 2–15 stay disabled after clearing.
        TextBox1.Text = ""
        TextBox4.Text = ""
        TextBox7.Text = ""
        TextBox10.Text = ""
        TextBox13.Text = ""
        TextBox16.Text = ""
        TextBox19.Text = ""
        TextBox22.Text = ""
        TextBox25.Text = ""
        TextBox28.Text = ""
        TextBox31.Text = ""
        TextBox34.Text = ""
        TextBox37.Text = ""
        TextBox40.Text = ""
        TextBox43.Text = ""
        ' The store is cleared separately from the boxes; both runs are needed so the screen and
        ' globalMuzik agree afterwards.
        globalMuzik.Sabahci_.Ders_1.Giris.Zil = ""
        globalMuzik.Sabahci_.Ders_2.Giris.Zil = ""
        globalMuzik.Sabahci_.Ders_3.Giris.Zil = ""
        globalMuzik.Sabahci_.Ders_4.Giris.Zil = ""
        globalMuzik.Sabahci_.Ders_5.Giris.Zil = ""
        globalMuzik.Sabahci_.Ders_6.Giris.Zil = ""
        globalMuzik.Sabahci_.Ders_7.Giris.Zil = ""
        globalMuzik.Sabahci_.Ders_8.Giris.Zil = ""
        globalMuzik.Sabahci_.Ders_9.Giris.Zil = ""
        globalMuzik.Sabahci_.Ders_10.Giris.Zil = ""
        globalMuzik.Sabahci_.Ders_11.Giris.Zil = ""
        globalMuzik.Sabahci_.Ders_12.Giris.Zil = ""
        globalMuzik.Sabahci_.Ders_13.Giris.Zil = ""
        globalMuzik.Sabahci_.Ders_14.Giris.Zil = ""
        globalMuzik.Sabahci_.Ders_15.Giris.Zil = ""
    End Sub

    ''' <summary>
    ''' Clears the morning Ogretmen column.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        ' Same two-step clear for the Ogretmen boxes 2, 5, …, 44. CheckBox74, and the buttons it
        ' disabled, are left alone.
        TextBox2.Text = ""
        TextBox5.Text = ""
        TextBox8.Text = ""
        TextBox11.Text = ""
        TextBox14.Text = ""
        TextBox17.Text = ""
        TextBox20.Text = ""
        TextBox23.Text = ""
        TextBox26.Text = ""
        TextBox29.Text = ""
        TextBox32.Text = ""
        TextBox35.Text = ""
        TextBox38.Text = ""
        TextBox41.Text = ""
        TextBox44.Text = ""
        ' Only the Ogretmen entries are cleared; the Giris and Cikis entries of each lesson keep
        ' their bells.
        globalMuzik.Sabahci_.Ders_1.Ogretmen.Zil = ""
        globalMuzik.Sabahci_.Ders_2.Ogretmen.Zil = ""
        globalMuzik.Sabahci_.Ders_3.Ogretmen.Zil = ""
        globalMuzik.Sabahci_.Ders_4.Ogretmen.Zil = ""
        globalMuzik.Sabahci_.Ders_5.Ogretmen.Zil = ""
        globalMuzik.Sabahci_.Ders_6.Ogretmen.Zil = ""
        globalMuzik.Sabahci_.Ders_7.Ogretmen.Zil = ""
        globalMuzik.Sabahci_.Ders_8.Ogretmen.Zil = ""
        globalMuzik.Sabahci_.Ders_9.Ogretmen.Zil = ""
        globalMuzik.Sabahci_.Ders_10.Ogretmen.Zil = ""
        globalMuzik.Sabahci_.Ders_11.Ogretmen.Zil = ""
        globalMuzik.Sabahci_.Ders_12.Ogretmen.Zil = ""
        globalMuzik.Sabahci_.Ders_13.Ogretmen.Zil = ""
        globalMuzik.Sabahci_.Ders_14.Ogretmen.Zil = ""
        globalMuzik.Sabahci_.Ders_15.Ogretmen.Zil = ""
    End Sub

    ''' <summary>
    ''' Clears the morning Cikis column. CheckBox75 keeps its state.
    ''' </summary>
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ' Boxes 3, 6, …, 45 in lesson order, following the 3n numbering of the Cikis column.
        TextBox3.Text = ""
        TextBox6.Text = ""
        TextBox9.Text = ""
        TextBox12.Text = ""
        TextBox15.Text = ""
        TextBox18.Text = ""
        TextBox21.Text = ""
        TextBox24.Text = ""
        TextBox27.Text = ""
        TextBox30.Text = ""
        TextBox33.Text = ""
        TextBox36.Text = ""
        TextBox39.Text = ""
        TextBox42.Text = ""
        TextBox45.Text = ""
        ' Cikis entries of all fifteen morning lessons are set to an empty string.
        globalMuzik.Sabahci_.Ders_1.Cikis.Zil = ""
        globalMuzik.Sabahci_.Ders_2.Cikis.Zil = ""
        globalMuzik.Sabahci_.Ders_3.Cikis.Zil = ""
        globalMuzik.Sabahci_.Ders_4.Cikis.Zil = ""
        globalMuzik.Sabahci_.Ders_5.Cikis.Zil = ""
        globalMuzik.Sabahci_.Ders_6.Cikis.Zil = ""
        globalMuzik.Sabahci_.Ders_7.Cikis.Zil = ""
        globalMuzik.Sabahci_.Ders_8.Cikis.Zil = ""
        globalMuzik.Sabahci_.Ders_9.Cikis.Zil = ""
        globalMuzik.Sabahci_.Ders_10.Cikis.Zil = ""
        globalMuzik.Sabahci_.Ders_11.Cikis.Zil = ""
        globalMuzik.Sabahci_.Ders_12.Cikis.Zil = ""
        globalMuzik.Sabahci_.Ders_13.Cikis.Zil = ""
        globalMuzik.Sabahci_.Ders_14.Cikis.Zil = ""
        globalMuzik.Sabahci_.Ders_15.Cikis.Zil = ""
    End Sub

    ''' <summary>
    ''' Clears the afternoon Giris column: TextBox144, then 142 down to 129.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        ' This list matches the boxes the afternoon Giris handlers pass to ZilSec or fill in the
        ' fan-out, so clearing reaches each box they write.
        TextBox144.Text = ""
        TextBox142.Text = ""
        TextBox141.Text = ""
        TextBox140.Text = ""
        TextBox139.Text = ""
        TextBox138.Text = ""
        TextBox137.Text = ""
        TextBox136.Text = ""
        TextBox135.Text = ""
        TextBox134.Text = ""
        TextBox133.Text = ""
        TextBox132.Text = ""
        TextBox131.Text = ""
        TextBox130.Text = ""
        TextBox129.Text = ""
        ' Only the Oglenci_ store is cleared; the morning bells are untouched.
        globalMuzik.Oglenci_.Ders_1.Giris.Zil = ""
        globalMuzik.Oglenci_.Ders_2.Giris.Zil = ""
        globalMuzik.Oglenci_.Ders_3.Giris.Zil = ""
        globalMuzik.Oglenci_.Ders_4.Giris.Zil = ""
        globalMuzik.Oglenci_.Ders_5.Giris.Zil = ""
        globalMuzik.Oglenci_.Ders_6.Giris.Zil = ""
        globalMuzik.Oglenci_.Ders_7.Giris.Zil = ""
        globalMuzik.Oglenci_.Ders_8.Giris.Zil = ""
        globalMuzik.Oglenci_.Ders_9.Giris.Zil = ""
        globalMuzik.Oglenci_.Ders_10.Giris.Zil = ""
        globalMuzik.Oglenci_.Ders_11.Giris.Zil = ""
        globalMuzik.Oglenci_.Ders_12.Giris.Zil = ""
        globalMuzik.Oglenci_.Ders_13.Giris.Zil = ""
        globalMuzik.Oglenci_.Ders_14.Giris.Zil = ""
        globalMuzik.Oglenci_.Ders_15.Giris.Zil = ""
    End Sub

    ''' <summary>
    ''' Clears the afternoon Ogretmen column: TextBox143, then 118 down to 105.
    ''' </summary>
    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        ' TextBox143 is cleared here, with the Ogretmen column, because Button120_Click gives it
        ' to ZilSec for lesson 1.
        TextBox143.Text = ""
        TextBox118.Text = ""
        TextBox117.Text = ""
        TextBox116.Text = ""
        TextBox115.Text = ""
        TextBox114.Text = ""
        TextBox113.Text = ""
        TextBox112.Text = ""
        TextBox111.Text = ""
        TextBox110.Text = ""
        TextBox109.Text = ""
        TextBox108.Text = ""
        TextBox107.Text = ""
        TextBox106.Text = ""
        TextBox105.Text = ""
        ' Afternoon Ogretmen entries for all fifteen lessons are set to an empty string.
        globalMuzik.Oglenci_.Ders_1.Ogretmen.Zil = ""
        globalMuzik.Oglenci_.Ders_2.Ogretmen.Zil = ""
        globalMuzik.Oglenci_.Ders_3.Ogretmen.Zil = ""
        globalMuzik.Oglenci_.Ders_4.Ogretmen.Zil = ""
        globalMuzik.Oglenci_.Ders_5.Ogretmen.Zil = ""
        globalMuzik.Oglenci_.Ders_6.Ogretmen.Zil = ""
        globalMuzik.Oglenci_.Ders_7.Ogretmen.Zil = ""
        globalMuzik.Oglenci_.Ders_8.Ogretmen.Zil = ""
        globalMuzik.Oglenci_.Ders_9.Ogretmen.Zil = ""
        globalMuzik.Oglenci_.Ders_10.Ogretmen.Zil = ""
        globalMuzik.Oglenci_.Ders_11.Ogretmen.Zil = ""
        globalMuzik.Oglenci_.Ders_12.Ogretmen.Zil = ""
        globalMuzik.Oglenci_.Ders_13.Ogretmen.Zil = ""
        globalMuzik.Oglenci_.Ders_14.Ogretmen.Zil = ""
        globalMuzik.Oglenci_.Ders_15.Ogretmen.Zil = ""
    End Sub

    ''' <summary>
    ''' Clears the afternoon Cikis column: TextBox119, then 95 down to 82.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        ' TextBox119 is lesson 1 of this column, the box Button96_Click hands to ZilSec.
        TextBox119.Text = ""
        TextBox95.Text = ""
        TextBox94.Text = ""
        TextBox93.Text = ""
        TextBox92.Text = ""
        TextBox91.Text = ""
        TextBox90.Text = ""
        TextBox89.Text = ""
        TextBox88.Text = ""
        TextBox87.Text = ""
        TextBox86.Text = ""
        TextBox85.Text = ""
        TextBox84.Text = ""
        TextBox83.Text = ""
        TextBox82.Text = ""
        ' CheckBox76 stays ticked or unticked as it was, so a later Button96 click can copy a bell
        ' over the cleared entries again.
        globalMuzik.Oglenci_.Ders_1.Cikis.Zil = ""
        globalMuzik.Oglenci_.Ders_2.Cikis.Zil = ""
        globalMuzik.Oglenci_.Ders_3.Cikis.Zil = ""
        globalMuzik.Oglenci_.Ders_4.Cikis.Zil = ""
        globalMuzik.Oglenci_.Ders_5.Cikis.Zil = ""
        globalMuzik.Oglenci_.Ders_6.Cikis.Zil = ""
        globalMuzik.Oglenci_.Ders_7.Cikis.Zil = ""
        globalMuzik.Oglenci_.Ders_8.Cikis.Zil = ""
        globalMuzik.Oglenci_.Ders_9.Cikis.Zil = ""
        globalMuzik.Oglenci_.Ders_10.Cikis.Zil = ""
        globalMuzik.Oglenci_.Ders_11.Cikis.Zil = ""
        globalMuzik.Oglenci_.Ders_12.Cikis.Zil = ""
        globalMuzik.Oglenci_.Ders_13.Cikis.Zil = ""
        globalMuzik.Oglenci_.Ders_14.Cikis.Zil = ""
        globalMuzik.Oglenci_.Ders_15.Cikis.Zil = ""
    End Sub
End Class
