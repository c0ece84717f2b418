' Lets the user choose an announcement for each of 15 lessons in the morning and afternoon shifts,
' at three points per lesson (Giris, Ogretmen, Cikis). Each choice is held both in a text box and
' in the matching Anons_ field of TempGlobalMuzik. Every picker button passes its text box and the
' lesson, point and shift keys to ZilSec. The Ders_1 picker of each column then reads ZilAdi, and
' if that column's checkbox is ticked and ZilAdi is not "Boş", it copies the value into the other
' fourteen boxes and into Ders_1 to Ders_15 of that column. Clear buttons blank a column in both
' the boxes and the stored values, two panels split the shifts, and two buttons replace this
' screen in FrmMDI's content panel with the next or previous wizard screen.
Partial Public Class FrmNewAnonsYayinlari
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Picks the morning start announcement for lesson 1 and, when CheckBox73 is ticked, copies it
    ''' to the whole column. The copy happens only inside this click, so ticking the box after a
    ''' pick copies nothing until Button1 is clicked again. A copy also overwrites any single-lesson
    ''' picks made earlier in the column.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The copy below reads ZilAdi after this call returns, so the call must stay ahead of the
        ' check.
        ZilSec(TextBox1, "Ders_1", "Giris", "Sabahci")
        ' With the box unticked, or ZilAdi equal to "Boş", only lesson 1 is affected. With the box
        ' ticked and a real name picked, TextBox4 to TextBox43 and all fifteen stored Giris values
        ' take that same name.
        If CheckBox73.Checked = True And ZilAdi <> "Boş" Then
            ' The boxes step by three because each morning row holds its start, teacher and end
            ' boxes in that order, so TextBox1, 4, 7 … 43 form the start column for lessons 1 to
            ' 15.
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

            ' Ders_1 is included, so after a ticked pick all fifteen morning start entries hold
            ' the same ZilAdi, no matter what lesson 1 held before.
            TempGlobalMuzik.Sabahci_.Ders_1.Giris.Anons_ = ZilAdi

            TempGlobalMuzik.Sabahci_.Ders_2.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_3.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_4.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_5.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_6.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_7.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_8.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_9.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_10.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_11.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_12.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_13.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_14.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_15.Giris.Anons_ = ZilAdi


        End If

    End Sub

    ''' <summary>
    ''' Morning start pickers for lessons 2 to 15: ButtonN fills TextBoxN for lesson (N+2)/3, so
    ''' Button4 maps to lesson 2 and Button43 to lesson 15. These pickers never copy to other rows,
    ''' and CheckBox73 disables them while it is ticked.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ZilSec(TextBox4, "Ders_2", "Giris", "Sabahci")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        ZilSec(TextBox7, "Ders_3", "Giris", "Sabahci")
    End Sub

    ''' <summary>
    ''' Button10 → TextBox10, lesson (10+2)/3 = 4.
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

    ''' <summary>
    ''' Button28 → TextBox28, lesson (28+2)/3 = 10. A later ticked Button1 pick replaces what is set
    ''' here, both in the box and in Sabahci_ Ders_10 Giris.
    ''' </summary>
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
    ''' Last row of the morning start column. TextBox43 is also the final box reached by the Button1
    ''' copy and by the Button52 clear.
    ''' </summary>
    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click

        ZilSec(TextBox43, "Ders_15", "Giris", "Sabahci")
    End Sub

    ''' <summary>
    ''' Same pattern as Button1, applied to the morning teacher column. It picks lesson 1 and, with
    ''' CheckBox74 ticked and ZilAdi not "Boş", copies the value to TextBox5 … 44 and to the
    ''' Ogretmen entries of Ders_1 to Ders_15.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Ogretmen is the middle box of each morning row, so this column is TextBox2, 5, 8 … 44.
        ZilSec(TextBox2, "Ders_1", "Ogretmen", "Sabahci")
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


            ' Same Ders_1 to Ders_15 sweep as the start column, on the Ogretmen branch. The Giris
            ' and Cikis values of the morning shift are left as they are.
            TempGlobalMuzik.Sabahci_.Ders_1.Ogretmen.Anons_ = ZilAdi

            TempGlobalMuzik.Sabahci_.Ders_2.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_3.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_4.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_5.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_6.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_7.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_8.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_9.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_10.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_11.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_12.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_13.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_14.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_15.Ogretmen.Anons_ = ZilAdi

        End If

    End Sub

    ''' <summary>
    ''' Morning teacher pickers for lessons 2 to 15: ButtonN fills TextBoxN for lesson (N+1)/3, so
    ''' Button5 maps to lesson 2 and Button44 to lesson 15. CheckBox74 locks them while it is
    ''' ticked.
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

    ''' <summary>
    ''' Button29 → TextBox29, lesson (29+1)/3 = 10.
    ''' </summary>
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

        ZilSec(TextBox44, "Ders_15", "Ogretmen", "Sabahci")
    End Sub

    ''' <summary>
    ''' Morning end column, driven by CheckBox75. A ticked pick fills TextBox6, 9 … 45 and the Cikis
    ''' entries of all fifteen lessons. The copy depends only on the box's state at the moment of
    ''' the click.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ZilSec(TextBox3, "Ders_1", "Cikis", "Sabahci")
        If CheckBox75.Checked = True And ZilAdi <> "Boş" Then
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

            TempGlobalMuzik.Sabahci_.Ders_1.Cikis.Anons_ = ZilAdi

            TempGlobalMuzik.Sabahci_.Ders_2.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_3.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_4.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_5.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_6.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_7.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_8.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_9.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_10.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_11.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_12.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_13.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_14.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Sabahci_.Ders_15.Cikis.Anons_ = ZilAdi

        End If
    End Sub


    ''' <summary>
    ''' Morning end pickers: ButtonN fills TextBoxN for lesson N/3, so Button6 maps to lesson 2 and
    ''' Button45 to lesson 15.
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

    ''' <summary>
    ''' Button30 → TextBox30, lesson 30/3 = 10.
    ''' </summary>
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
    ''' Afternoon start column. The numbering here runs downward and is offset from the morning
    ''' grid: lesson 1 uses TextBox144, and lessons 2 to 15 use TextBox142 down to TextBox129.
    ''' </summary>
    Private Sub Button144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button144.Click

        ZilSec(TextBox144, "Ders_1", "Giris", "Oglenci")

        ' CheckBox78 controls the copy. Its CheckedChanged handler below disables Button143 to
        ' Button130 while it is ticked.
        If CheckBox78.Checked = True And ZilAdi <> "Boş" Then


            ' TextBox143 is skipped because it is the afternoon teacher box for lesson 1, filled
            ' by Button120, not part of this column.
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

            ' Only the Oglenci_ branch is written, so morning values set through Button1 are left
            ' as they are.
            TempGlobalMuzik.Oglenci_.Ders_1.Giris.Anons_ = ZilAdi

            TempGlobalMuzik.Oglenci_.Ders_2.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_3.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_4.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_5.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_6.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_7.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_8.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_9.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_10.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_11.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_12.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_13.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_14.Giris.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_15.Giris.Anons_ = ZilAdi
        End If


    End Sub

    ''' <summary>
    ''' Afternoon start pickers: ButtonN fills TextBox(N-1) for lesson 145-N. For example, Button143
    ''' fills TextBox142 for lesson 2, and Button130 fills TextBox129 for lesson 15.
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

    ''' <summary>
    ''' Button135 → TextBox134, lesson 145-135 = 10.
    ''' </summary>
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

        ZilSec(TextBox129, "Ders_15", "Giris", "Oglenci")
    End Sub

    ''' <summary>
    ''' Afternoon teacher column, driven by CheckBox77. Its lesson 1 box is TextBox143, while
    ''' lessons 2 to 15 run from TextBox118 down to TextBox105, so the two ranges are not
    ''' contiguous.
    ''' </summary>
    Private Sub Button120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button120.Click

        ZilSec(TextBox143, "Ders_1", "Ogretmen", "Oglenci")


        If CheckBox77.Checked = True And ZilAdi <> "Boş" Then


            ' The order follows the lessons: TextBox118 is lesson 2 and TextBox105 is lesson 15.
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

            ' Fills the Ogretmen entries of all fifteen afternoon lessons, Ders_1 included, with
            ' the same ZilAdi shown in the boxes above.
            TempGlobalMuzik.Oglenci_.Ders_1.Ogretmen.Anons_ = ZilAdi

            TempGlobalMuzik.Oglenci_.Ders_2.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_3.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_4.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_5.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_6.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_7.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_8.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_9.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_10.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_11.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_12.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_13.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_14.Ogretmen.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_15.Ogretmen.Anons_ = ZilAdi
        End If


    End Sub

    ''' <summary>
    ''' Afternoon teacher pickers: ButtonN fills TextBox(N-1) for lesson 121-N. For example,
    ''' Button119 fills TextBox118 for lesson 2, and Button106 fills TextBox105 for lesson 15.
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

    ''' <summary>
    ''' Button109 → TextBox108, lesson 121-109 = 12.
    ''' </summary>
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

    ''' <summary>
    ''' Afternoon end column, driven by CheckBox76. Its lesson 1 box is TextBox119, and lessons 2 to
    ''' 15 use TextBox95 down to TextBox82.
    ''' </summary>
    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click

        ZilSec(TextBox119, "Ders_1", "Cikis", "Oglenci")


        If CheckBox76.Checked = True And ZilAdi <> "Boş" Then


            ' The order follows the lessons: TextBox95 is lesson 2 and TextBox82 is lesson 15,
            ' matching Button95 to Button82 below.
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

            TempGlobalMuzik.Oglenci_.Ders_1.Cikis.Anons_ = ZilAdi

            TempGlobalMuzik.Oglenci_.Ders_2.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_3.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_4.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_5.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_6.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_7.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_8.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_9.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_10.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_11.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_12.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_13.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_14.Cikis.Anons_ = ZilAdi
            TempGlobalMuzik.Oglenci_.Ders_15.Cikis.Anons_ = ZilAdi

        End If


    End Sub

    ''' <summary>
    ''' Afternoon end pickers: ButtonN fills TextBoxN for lesson 97-N, so Button95 maps to lesson 2
    ''' and Button82 to lesson 15.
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

    ''' <summary>
    ''' Button84 → TextBox84, lesson 97-84 = 13.
    ''' </summary>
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
    ''' Disables or re-enables the morning start pickers for lessons 2 to 15. Button1 is not
    ''' disabled here, so the column can still be set from its first row while the box is ticked.
    ''' Toggling the box neither copies nor clears any value. It only changes which buttons respond.
    ''' </summary>
    Private Sub CheckBox73_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox73.CheckedChanged

        ' Checked is a Boolean, so these two cases cover every state.
        Select Case CheckBox73.Checked

            Case True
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

            Case False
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
        End Select


    End Sub

    ''' <summary>
    ''' Same locking for the morning teacher pickers Button5 to Button44. Button2 is left alone, so
    ''' it stays usable for filling the column.
    ''' </summary>
    Private Sub CheckBox74_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox74.CheckedChanged

        Select Case CheckBox74.Checked

            Case True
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

            Case False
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
        End Select

    End Sub

    ''' <summary>
    ''' AnonslariGetir runs once when the form loads, before any picker or clear button can be
    ''' clicked.
    ''' </summary>
    Private Sub FrmNewAnonsYayinlari_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AnonslariGetir()
    End Sub

    ''' <summary>
    ''' İleri on the morning panel and Geri on the afternoon panel switch between the two shift
    ''' panels; Geri on the morning panel and İleri on the afternoon panel leave the screen.
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        ' Both flags are set on each switch, so exactly one of the two grids is shown afterwards.
        PnlAnonsSabahNew.Visible = False
        PnlAnonsOglenNew.Visible = True
    End Sub

    Private Sub Button145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button145.Click
        PnlAnonsSabahNew.Visible = True
        PnlAnonsOglenNew.Visible = False
    End Sub

    ''' <summary>
    ''' Back to the wizard's bell screen.
    ''' </summary>
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        ' A new instance of the screen is built on every click.
        Dim frm As New FrmNewDersZilleri
        frm.Dock = DockStyle.Fill
        ' TopLevel must be False before the form is added to a panel's Controls, because WinForms
        ' refuses to add a top-level form as a child control.
        frm.TopLevel = False
        ' The content panel is passed to PanelTemizle first and only then receives the new form,
        ' so keep this order when adding screens.
        PanelTemizle(FrmMDI.PnlIcerik)
        FrmMDI.PnlIcerik.Controls.Add(frm)
        ' Visible is set last, after docking and parenting, so the form first appears already
        ' filling the panel.
        frm.Visible = True
    End Sub

    ''' <summary>
    ''' On to the wizard's lesson music screen.
    ''' </summary>
    Private Sub Button146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button146.Click
        ' Same hosting sequence as Button46, but with FrmNewDersMuzikleri. Nothing held in
        ' TempGlobalMuzik is changed on the way.
        Dim frm As New FrmNewDersMuzikleri
        frm.Dock = DockStyle.Fill
        frm.TopLevel = False
        PanelTemizle(FrmMDI.PnlIcerik)
        FrmMDI.PnlIcerik.Controls.Add(frm)
        frm.Visible = True
    End Sub

    ''' <summary>
    ''' Locks the afternoon start pickers for lessons 2 to 15 while CheckBox78 is ticked. Button144
    ''' stays enabled to fill the column.
    ''' </summary>
    Private Sub CheckBox78_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox78.CheckedChanged
        ' The If and ElseIf test the same Boolean, so exactly one branch runs. Ticking the box
        ' changes no stored value.
        If CheckBox78.Checked Then
            Button143.Enabled = False
            Button142.Enabled = False
            Button141.Enabled = False
            Button140.Enabled = False
            Button139.Enabled = False
            Button138.Enabled = False
            Button137.Enabled = False
            Button136.Enabled = False
            Button135.Enabled = False
            Button134.Enabled = False
            Button133.Enabled = False
            Button132.Enabled = False
            Button131.Enabled = False
            Button130.Enabled = False
        ElseIf Not CheckBox78.Checked Then
            Button143.Enabled = True
            Button142.Enabled = True
            Button141.Enabled = True
            Button140.Enabled = True
            Button139.Enabled = True
            Button138.Enabled = True
            Button137.Enabled = True
            Button136.Enabled = True
            Button135.Enabled = True
            Button134.Enabled = True
            Button133.Enabled = True
            Button132.Enabled = True
            Button131.Enabled = True
            Button130.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same for the afternoon teacher pickers and CheckBox77. Button120 stays enabled.
    ''' </summary>
    Private Sub CheckBox77_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox77.CheckedChanged
        ' TextBox143, this column's lesson 1 box, is filled through Button120, which neither
        ' branch changes.
        If CheckBox77.Checked Then
            Button119.Enabled = False
            Button118.Enabled = False
            Button117.Enabled = False
            Button116.Enabled = False
            Button115.Enabled = False
            Button114.Enabled = False
            Button113.Enabled = False
            Button112.Enabled = False
            Button111.Enabled = False
            Button110.Enabled = False
            Button109.Enabled = False
            Button108.Enabled = False
            Button107.Enabled = False
            Button106.Enabled = False
        ElseIf Not CheckBox77.Checked Then
            Button119.Enabled = True
            Button118.Enabled = True
            Button117.Enabled = True
            Button116.Enabled = True
            Button115.Enabled = True
            Button114.Enabled = True
            Button113.Enabled = True
            Button112.Enabled = True
            Button111.Enabled = True
            Button110.Enabled = True
            Button109.Enabled = True
            Button108.Enabled = True
            Button107.Enabled = True
            Button106.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The "Tümünü Sil" buttons clear one column, boxes and stored values: Button52, Button49 and
    ''' Button48 the morning start, teacher and end columns, Button78, Button50 and Button51 the
    ''' afternoon ones.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        ' Clears whatever the morning start column holds, whether it came from single pickers or a
        ' copy, and runs whatever state CheckBox73 is in. Checkbox and button states are left
        ' unchanged.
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
        ' Both the boxes and the model must be blanked. Clearing only the boxes would leave the
        ' old names in TempGlobalMuzik.
        TempGlobalMuzik.Sabahci_.Ders_1.Giris.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_2.Giris.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_3.Giris.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_4.Giris.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_5.Giris.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_6.Giris.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_7.Giris.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_8.Giris.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_9.Giris.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_10.Giris.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_11.Giris.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_12.Giris.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_13.Giris.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_14.Giris.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_15.Giris.Anons_ = ""
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        ' Morning teacher column: the same two-step clear over TextBox2 … 44 and the Sabahci_
        ' Ogretmen entries.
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
        TempGlobalMuzik.Sabahci_.Ders_1.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_2.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_3.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_4.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_5.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_6.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_7.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_8.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_9.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_10.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_11.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_12.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_13.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_14.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_15.Ogretmen.Anons_ = ""
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        ' Morning end column: TextBox3 … 45 and the Sabahci_ Cikis entries, the same boxes
        ' Button3's copy writes.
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
        TempGlobalMuzik.Sabahci_.Ders_1.Cikis.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_2.Cikis.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_3.Cikis.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_4.Cikis.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_5.Cikis.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_6.Cikis.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_7.Cikis.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_8.Cikis.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_9.Cikis.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_10.Cikis.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_11.Cikis.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_12.Cikis.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_13.Cikis.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_14.Cikis.Anons_ = ""
        TempGlobalMuzik.Sabahci_.Ders_15.Cikis.Anons_ = ""
    End Sub

    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        ' Uses this column's own box list, TextBox144 and then 142 down to 129, which matches
        ' Button144's copy, so each box cleared is one the pickers write.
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
        ' Only the Oglenci_ Giris entries are reset. Morning values and the other afternoon
        ' columns are kept.
        TempGlobalMuzik.Oglenci_.Ders_1.Giris.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_2.Giris.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_3.Giris.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_4.Giris.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_5.Giris.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_6.Giris.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_7.Giris.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_8.Giris.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_9.Giris.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_10.Giris.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_11.Giris.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_12.Giris.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_13.Giris.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_14.Giris.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_15.Giris.Anons_ = ""
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        ' TextBox143 heads this list because it is the afternoon teacher box for lesson 1, even
        ' though its number sits next to the start column's boxes.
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
        TempGlobalMuzik.Oglenci_.Ders_1.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_2.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_3.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_4.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_5.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_6.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_7.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_8.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_9.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_10.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_11.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_12.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_13.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_14.Ogretmen.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_15.Ogretmen.Anons_ = ""
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ' TextBox119 is lesson 1 of the afternoon end column, followed by TextBox95 down to
        ' TextBox82 for lessons 2 to 15.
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
        ' Last of the six clears. Once all six have run, every Anons_ entry this screen writes
        ' holds an empty string.
        TempGlobalMuzik.Oglenci_.Ders_1.Cikis.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_2.Cikis.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_3.Cikis.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_4.Cikis.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_5.Cikis.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_6.Cikis.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_7.Cikis.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_8.Cikis.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_9.Cikis.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_10.Cikis.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_11.Cikis.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_12.Cikis.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_13.Cikis.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_14.Cikis.Anons_ = ""
        TempGlobalMuzik.Oglenci_.Ders_15.Cikis.Anons_ = ""
    End Sub

End Class
