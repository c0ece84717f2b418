' Lets the user choose an announcement for each lesson slot of two timetables held in globalMuzik,
' Sabahci_ and Oglenci_. Each timetable has 15 lessons with three slots each: Giris, Ogretmen and
' Cikis. Every button passes its own text box, plus the lesson, slot and timetable names as
' strings, to ZilSec. The Ders_1 button of each slot also reads ZilAdi after ZilSec returns. If
' that slot's checkbox is checked and ZilAdi is not "Boş", it copies the value into the text boxes
' of Ders_2 to Ders_15 and into Anons_ for all 15 lessons of that slot. The CheckBox73 and
' CheckBox74 handlers disable their slot's per-lesson buttons while copying is on.
Partial Public Class FrmAnonsYayinlari : Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Ders_1 Giris of Sabahci, which is also the source when CheckBox73 puts one announcement on
    ''' every lesson's Giris slot. ZilSec runs first, so the checkbox test and the copy below see
    ''' ZilAdi only after that call has returned.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ZilSec(TextBox1, "Ders_1", "Giris", "Sabahci")
        ' Both conditions must hold before anything else changes. With CheckBox73 clear, or with
        ' ZilAdi equal to "Boş", the handler ends after ZilSec and the other 14 lessons keep their
        ' own values. VB's And evaluates both sides, but each side is a plain read here, so
        ' nothing extra happens.
        If CheckBox73.Checked = True And ZilAdi <> "Boş" Then
            ' The boxes follow the Sabahci grid, where slot s of lesson k (Giris 1, Ogretmen 2,
            ' Cikis 3) is TextBox(3(k-1)+s). Giris therefore runs 4, 7, ... 43 for Ders_2 to
            ' Ders_15. TextBox1 is not in this list because it is the box handed to ZilSec above.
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

            ' Each lesson's Giris.Anons_ is assigned directly instead of calling ZilSec once per
            ' lesson, so one click changes all 15 model entries. Ders_1 is included, so after a
            ' copy every lesson holds the same ZilAdi string.
            globalMuzik.Sabahci_.Ders_1.Giris.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_2.Giris.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_3.Giris.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_4.Giris.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_5.Giris.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_6.Giris.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_7.Giris.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_8.Giris.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_9.Giris.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_10.Giris.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_11.Giris.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_12.Giris.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_13.Giris.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_14.Giris.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_15.Giris.Anons_ = ZilAdi
        End If
    End Sub

    ''' <summary>
    ''' Per-lesson handlers like this one change only their own lesson and slot, and no copy
    ''' follows. While CheckBox73 is checked this button is disabled, so among these buttons Ders_2
    ''' Giris can then be changed only through the Button1 copy.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ZilSec(TextBox4, "Ders_2", "Giris", "Sabahci")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ZilSec(TextBox7, "Ders_3", "Giris", "Sabahci")
    End Sub

    ''' <summary>
    ''' Checking the grid formula: Ders_4 Giris gives 3*(4-1)+1 = 10, so Button10 and TextBox10
    ''' belong together.
    ''' </summary>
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

    ''' <summary>
    ''' Ders_15 Giris is the last column entry: 3*(15-1)+1 = 43.
    ''' </summary>
    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        ZilSec(TextBox43, "Ders_15", "Giris", "Sabahci")
    End Sub

    ''' <summary>
    ''' Same pattern as Button1, but for the Ogretmen slot of Sabahci, with CheckBox74 as the
    ''' switch. The copy targets TextBox(3(k-1)+2), which is 5, 8, ... 44 for Ders_2 to Ders_15.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ZilSec(TextBox2, "Ders_1", "Ogretmen", "Sabahci")
        ' When the copy is skipped, because CheckBox74 is clear or ZilAdi is "Boş", only Ders_1
        ' Ogretmen is handled, through ZilSec.
        If CheckBox74.Checked = True And ZilAdi <> "Boş" Then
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

            ' All 15 Ogretmen.Anons_ entries of Sabahci_ receive the same string. The Giris and
            ' Cikis entries of those lessons are left unchanged.
            globalMuzik.Sabahci_.Ders_1.Ogretmen.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_2.Ogretmen.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_3.Ogretmen.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_4.Ogretmen.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_5.Ogretmen.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_6.Ogretmen.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_7.Ogretmen.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_8.Ogretmen.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_9.Ogretmen.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_10.Ogretmen.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_11.Ogretmen.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_12.Ogretmen.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_13.Ogretmen.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_14.Ogretmen.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_15.Ogretmen.Anons_ = ZilAdi
        End If
    End Sub

    ''' <summary>
    ''' While CheckBox74 is checked, CheckBox74_CheckedChanged disables this button and the other
    ''' Ogretmen buttons for Ders_3 to Ders_15.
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

    ''' <summary>
    ''' Ders_15 Ogretmen: 3*(15-1)+2 = 44.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        ZilSec(TextBox44, "Ders_15", "Ogretmen", "Sabahci")
    End Sub

    ''' <summary>
    ''' Cikis counterpart of Button1, switched by CheckBox75. Cikis boxes are TextBox(3(k-1)+3), so
    ''' TextBox3 is passed to ZilSec here and TextBox6 to TextBox45 receive the copy.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ZilSec(TextBox3, "Ders_1", "Cikis", "Sabahci")
        ' The copy happens once, at click time. A later click on a per-lesson Cikis button
        ' replaces the copied value for that one lesson only.
        If CheckBox75.Checked = True And ZilAdi <> "Boş" Then
            ' Ders_2 Cikis is TextBox6 (3*1+3) and Ders_15 Cikis is TextBox45 (3*14+3).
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

            ' Only the Cikis.Anons_ entries of Sabahci_ change; the Giris and Ogretmen entries
            ' keep whatever they held.
            globalMuzik.Sabahci_.Ders_1.Cikis.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_2.Cikis.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_3.Cikis.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_4.Cikis.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_5.Cikis.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_6.Cikis.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_7.Cikis.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_8.Cikis.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_9.Cikis.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_10.Cikis.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_11.Cikis.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_12.Cikis.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_13.Cikis.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_14.Cikis.Anons_ = ZilAdi
            globalMuzik.Sabahci_.Ders_15.Cikis.Anons_ = ZilAdi
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ZilSec(TextBox6, "Ders_2", "Cikis", "Sabahci")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ZilSec(TextBox9, "Ders_3", "Cikis", "Sabahci")
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ZilSec(TextBox12, "Ders_4", "Cikis", "Sabahci")
    End Sub

    ''' <summary>
    ''' Ders_5 Cikis: 3*(5-1)+3 = 15, which matches Button15 and TextBox15.
    ''' </summary>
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
        ZilSec(TextBox45, "Ders_15", "Cikis", "Sabahci")
    End Sub


    ''' <summary>
    ''' The Oglenci controls do not reuse the Sabahci numbering. Ders_1 Giris uses Button144 and
    ''' TextBox144, while Ders_2 to Ders_15 Giris use TextBox142 down to TextBox129. CheckBox78
    ''' switches the copy for this slot.
    ''' </summary>
    Private Sub Button144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button144.Click
        ZilSec(TextBox144, "Ders_1", "Giris", "Oglenci")
        ' The nested Ifs give the same result as the single And test in the Sabahci handlers. The
        ' copy needs the box checked and ZilAdi different from "Boş".
        If CheckBox78.Checked = True Then
            If ZilAdi <> "Boş" Then
                ' Giris boxes for lesson k from 2 to 15 are TextBox(144-k): Ders_2 is 142 and
                ' Ders_15 is 129. TextBox143 is skipped because it holds Ders_1 Ogretmen.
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

                ' These writes go to Oglenci_ and never to Sabahci_, so the two timetables keep
                ' separate announcements even when both use copying.
                globalMuzik.Oglenci_.Ders_1.Giris.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_2.Giris.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_3.Giris.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_4.Giris.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_5.Giris.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_6.Giris.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_7.Giris.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_8.Giris.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_9.Giris.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_10.Giris.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_11.Giris.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_12.Giris.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_13.Giris.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_14.Giris.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_15.Giris.Anons_ = ZilAdi
            End If
        End If
    End Sub

    ''' <summary>
    ''' From Ders_2 on, each Oglenci Giris button is numbered one above its text box: Button(145-k)
    ''' fills TextBox(144-k). For example, Ders_2 is Button143 with TextBox142, so Button143 does
    ''' not fill TextBox143.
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

    ''' <summary>
    ''' Ders_15 Giris: 145-15 = 130 for the button and 144-15 = 129 for the box.
    ''' </summary>
    Private Sub Button130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button130.Click
        ZilSec(TextBox129, "Ders_15", "Giris", "Oglenci")
    End Sub



    ''' <summary>
    ''' Ders_1 Ogretmen of Oglenci uses Button120 with TextBox143, numbered apart from the rest of
    ''' its slot. CheckBox77 switches the copy.
    ''' </summary>
    Private Sub Button120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button120.Click
        ZilSec(TextBox143, "Ders_1", "Ogretmen", "Oglenci")
        If CheckBox77.Checked = True Then

            ' As in the Giris handler, the checkbox and the "Boş" test are nested. The copy runs
            ' only when both pass.
            If ZilAdi <> "Boş" Then
                ' Ogretmen boxes for lesson k from 2 to 15 are TextBox(120-k): Ders_2 is 118 and
                ' Ders_15 is 105.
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

                ' All 15 Oglenci_ Ogretmen entries receive ZilAdi, Ders_1 included.
                globalMuzik.Oglenci_.Ders_1.Ogretmen.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_2.Ogretmen.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_3.Ogretmen.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_4.Ogretmen.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_5.Ogretmen.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_6.Ogretmen.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_7.Ogretmen.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_8.Ogretmen.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_9.Ogretmen.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_10.Ogretmen.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_11.Ogretmen.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_12.Ogretmen.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_13.Ogretmen.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_14.Ogretmen.Anons_ = ZilAdi
                globalMuzik.Oglenci_.Ders_15.Ogretmen.Anons_ = ZilAdi
            End If
        End If
    End Sub

    ''' <summary>
    ''' These buttons are Button(121-k) for TextBox(120-k), again one above the box: Ders_2 is
    ''' Button119 with TextBox118.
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

    ''' <summary>
    ''' Ders_15 Ogretmen: Button106 (121-15) and TextBox105 (120-15).
    ''' </summary>
    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        ZilSec(TextBox105, "Ders_15", "Ogretmen", "Oglenci")
    End Sub

    ''' <summary>
    ''' Ders_1 Cikis of Oglenci uses Button96 with TextBox119. CheckBox76 switches the copy, tested
    ''' with a single And as in the Sabahci handlers.
    ''' </summary>
    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        ZilSec(TextBox119, "Ders_1", "Cikis", "Oglenci")
        If CheckBox76.Checked = True And ZilAdi <> "Boş" Then
            ' Cikis boxes for lesson k from 2 to 15 are TextBox(97-k): Ders_2 is 95 and Ders_15 is
            ' 82. Unlike the other two Oglenci slots, the button and box numbers match for these
            ' lessons.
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

            ' Only Oglenci_ Cikis entries change, for all 15 lessons.
            globalMuzik.Oglenci_.Ders_1.Cikis.Anons_ = ZilAdi
            globalMuzik.Oglenci_.Ders_2.Cikis.Anons_ = ZilAdi
            globalMuzik.Oglenci_.Ders_3.Cikis.Anons_ = ZilAdi
            globalMuzik.Oglenci_.Ders_4.Cikis.Anons_ = ZilAdi
            globalMuzik.Oglenci_.Ders_5.Cikis.Anons_ = ZilAdi
            globalMuzik.Oglenci_.Ders_6.Cikis.Anons_ = ZilAdi
            globalMuzik.Oglenci_.Ders_7.Cikis.Anons_ = ZilAdi
            globalMuzik.Oglenci_.Ders_8.Cikis.Anons_ = ZilAdi
            globalMuzik.Oglenci_.Ders_9.Cikis.Anons_ = ZilAdi
            globalMuzik.Oglenci_.Ders_10.Cikis.Anons_ = ZilAdi
            globalMuzik.Oglenci_.Ders_11.Cikis.Anons_ = ZilAdi
            globalMuzik.Oglenci_.Ders_12.Cikis.Anons_ = ZilAdi
            globalMuzik.Oglenci_.Ders_13.Cikis.Anons_ = ZilAdi
            globalMuzik.Oglenci_.Ders_14.Cikis.Anons_ = ZilAdi
            globalMuzik.Oglenci_.Ders_15.Cikis.Anons_ = ZilAdi
        End If
    End Sub

    ''' <summary>
    ''' Ders_2 Cikis: 97-2 = 95 for both Button95 and TextBox95.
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

    ''' <summary>
    ''' Last per-lesson Cikis handler, for Ders_15: 97-15 = 82.
    ''' </summary>
    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        ZilSec(TextBox82, "Ders_15", "Cikis", "Oglenci")
    End Sub

    ''' <summary>
    ''' Keeps the Sabahci Giris buttons in step with CheckBox73, so that while copying is on the
    ''' Ders_1 button is the way to set the whole column. The handler runs on every change of
    ''' Checked, including changes made from code.
    ''' </summary>
    Private Sub CheckBox73_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox73.CheckedChanged
        If CheckBox73.Checked Then
            ' Button1 is not disabled, because it stays the entry point that fills the column
            ' through Button1_Click. Checking the box copies nothing by itself. The other lessons
            ' keep their old values until the next Button1 click.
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
        ElseIf CheckBox73.Checked = False Then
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
    ''' Same enable and disable rule for the Sabahci Ogretmen buttons under CheckBox74. Button2, the
    ''' Ders_1 source, is not touched in either branch.
    ''' </summary>
    Private Sub CheckBox74_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox74.CheckedChanged
        If CheckBox74.Checked Then
            ' Disabling only blocks clicks. Values already in TextBox5 to TextBox44 and in the
            ' model stay as they were until a Button2 click copies over them.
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
        ElseIf CheckBox74.Checked = False Then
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
End Class
