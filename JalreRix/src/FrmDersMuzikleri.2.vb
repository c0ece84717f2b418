' Event handlers that let the user set, for each of fifteen lessons (Ders1 to Ders15), the
' MuzikAdi_ of two slots, Ogretmen and Cikis, under two groups, Sabahci and Oglenci, all held in
' the shared globalMuzik object. Every per-lesson button passes its text box and the lesson, slot
' and group keys to ParcaListesiDuzenle. Each of the four lesson-1 buttons can also, when its
' check box is ticked, copy TumuneUygulanacakMuzik into the other fourteen text boxes and into all
' fifteen globalMuzik entries of its slot. The same check box disables the fourteen buttons that
' this bulk copy overrides. Two combo boxes store numeric levels as strings in
' globalMuzik.ListelAyarlar_, and the remaining buttons either switch between the two group panels
' or replace the content of FrmMDI.PnlIcerik with another screen.
Imports RenvoTo
Imports MedkaFixed
Imports System
Imports System.Windows.Forms

Partial Public Class FrmDersMuzikleri
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Lesson-1 Ogretmen button for the Sabahci group. It first runs the normal single-lesson edit,
    ''' then, if CheckBox74 is ticked, copies the shared value to lessons 2 to 15. The order
    ''' matters: the copy reads TumuneUygulanacakMuzik only after ParcaListesiDuzenle has returned,
    ''' so whatever that call leaves in the variable is what gets copied.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        ' TextBox2 is the lesson-1 box. The bulk copy below writes only boxes 5 to 44, so this
        ' call is the only place in this handler where TextBox2 can change.
        ParcaListesiDuzenle(TextBox2, "Ders1", "Ogretmen", "Sabahci")
        ' The check box is tested at click time. Ticking it on its own copies nothing; it only
        ' disables buttons, through CheckBox74_CheckedChanged.
        If CheckBox74.Checked = True Then
            ' The fourteen Ogretmen boxes for lessons 2 to 15 in the Sabahci panel are numbered in
            ' steps of three, starting at 5. The matching Cikis boxes start one higher, at 6, as
            ' used in Button3_Click.
            TextBox5.Text = TumuneUygulanacakMuzik
            TextBox8.Text = TumuneUygulanacakMuzik
            TextBox11.Text = TumuneUygulanacakMuzik
            TextBox14.Text = TumuneUygulanacakMuzik
            TextBox17.Text = TumuneUygulanacakMuzik
            TextBox20.Text = TumuneUygulanacakMuzik
            TextBox23.Text = TumuneUygulanacakMuzik
            TextBox26.Text = TumuneUygulanacakMuzik
            TextBox29.Text = TumuneUygulanacakMuzik
            TextBox32.Text = TumuneUygulanacakMuzik
            TextBox35.Text = TumuneUygulanacakMuzik
            TextBox38.Text = TumuneUygulanacakMuzik
            TextBox41.Text = TumuneUygulanacakMuzik
            TextBox44.Text = TumuneUygulanacakMuzik

            ' The model is updated for all fifteen lessons, including Ders_1, and not just for the
            ' fourteen boxes above. After a bulk apply, every Sabahci Ogretmen entry therefore
            ' holds the same name, whatever ParcaListesiDuzenle stored for lesson 1.
            globalMuzik.Sabahci_.Ders_1.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_2.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_3.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_4.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_5.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_6.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_7.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_8.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_9.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_10.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_11.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_12.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_13.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_14.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_15.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            ' The variable is reset only inside this branch. A later bulk apply therefore cannot
            ' reuse this value unless something sets it again. When the box is unticked, the
            ' variable is left as it was.
            TumuneUygulanacakMuzik = ""
        End If

    End Sub
    ''' <summary>
    ''' Each per-lesson button edits exactly one slot. The button number matches the text box
    ''' number: for example, Button5 edits TextBox5 for Ders2. These buttons are disabled while
    ''' CheckBox74 is ticked, so the bulk copy cannot be undone from them one lesson at a time.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
        ParcaListesiDuzenle(TextBox5, "Ders2", "Ogretmen", "Sabahci")
    End Sub
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button8.Click
        ParcaListesiDuzenle(TextBox8, "Ders3", "Ogretmen", "Sabahci")
    End Sub
    Private Sub Button11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button11.Click
        ParcaListesiDuzenle(TextBox11, "Ders4", "Ogretmen", "Sabahci")
    End Sub
    Private Sub Button14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button14.Click
        ParcaListesiDuzenle(TextBox14, "Ders5", "Ogretmen", "Sabahci")
    End Sub
    Private Sub Button17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button17.Click
        ParcaListesiDuzenle(TextBox17, "Ders6", "Ogretmen", "Sabahci")
    End Sub
    Private Sub Button20_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button20.Click
        ParcaListesiDuzenle(TextBox20, "Ders7", "Ogretmen", "Sabahci")
    End Sub
    Private Sub Button23_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button23.Click
        ParcaListesiDuzenle(TextBox23, "Ders8", "Ogretmen", "Sabahci")
    End Sub
    Private Sub Button26_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button26.Click
        ParcaListesiDuzenle(TextBox26, "Ders9", "Ogretmen", "Sabahci")
    End Sub
    Private Sub Button29_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button29.Click
        ParcaListesiDuzenle(TextBox29, "Ders10", "Ogretmen", "Sabahci")
    End Sub
    Private Sub Button32_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button32.Click
        ParcaListesiDuzenle(TextBox32, "Ders11", "Ogretmen", "Sabahci")
    End Sub
    Private Sub Button35_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button35.Click
        ParcaListesiDuzenle(TextBox35, "Ders12", "Ogretmen", "Sabahci")
    End Sub
    Private Sub Button38_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button38.Click
        ParcaListesiDuzenle(TextBox38, "Ders13", "Ogretmen", "Sabahci")
    End Sub
    Private Sub Button41_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button41.Click
        ParcaListesiDuzenle(TextBox41, "Ders14", "Ogretmen", "Sabahci")
    End Sub
    Private Sub Button44_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button44.Click
        ParcaListesiDuzenle(TextBox44, "Ders15", "Ogretmen", "Sabahci")
    End Sub
    ''' <summary>
    ''' Same flow as Button2_Click, but for the Cikis slot of the Sabahci group. It is driven by
    ''' CheckBox75 and copies to TextBox6 through TextBox45, in steps of three.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        ParcaListesiDuzenle(TextBox3, "Ders1", "Cikis", "Sabahci")
        ' This is checked after ParcaListesiDuzenle on TextBox3 has run, so the copy uses the
        ' value that call leaves behind.
        If CheckBox75.Checked = True Then
            TextBox6.Text = TumuneUygulanacakMuzik
            TextBox9.Text = TumuneUygulanacakMuzik
            TextBox12.Text = TumuneUygulanacakMuzik
            TextBox15.Text = TumuneUygulanacakMuzik
            TextBox18.Text = TumuneUygulanacakMuzik
            TextBox21.Text = TumuneUygulanacakMuzik
            TextBox24.Text = TumuneUygulanacakMuzik
            TextBox27.Text = TumuneUygulanacakMuzik
            TextBox30.Text = TumuneUygulanacakMuzik
            TextBox33.Text = TumuneUygulanacakMuzik
            TextBox36.Text = TumuneUygulanacakMuzik
            TextBox39.Text = TumuneUygulanacakMuzik
            TextBox42.Text = TumuneUygulanacakMuzik
            TextBox45.Text = TumuneUygulanacakMuzik

            ' All fifteen Cikis entries, lesson 1 included, receive the same name. The Ogretmen
            ' entries of the Sabahci group are not touched here.
            globalMuzik.Sabahci_.Ders_1.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_2.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_3.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_4.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_5.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_6.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_7.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_8.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_9.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_10.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_11.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_12.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_13.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_14.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Sabahci_.Ders_15.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            ' The shared variable is also cleared after the Cikis bulk copy. Because all four bulk
            ' handlers reset it, a value set for one slot cannot be carried into another.
            TumuneUygulanacakMuzik = ""
        End If

    End Sub
    ''' <summary>
    ''' The Sabahci Cikis buttons, Button6 to Button45, keep the same rule: the button number equals
    ''' the box number, and the lesson is Ders2 to Ders15 in steps of three.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.Click
        ParcaListesiDuzenle(TextBox6, "Ders2", "Cikis", "Sabahci")
    End Sub
    Private Sub Button9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button9.Click
        ParcaListesiDuzenle(TextBox9, "Ders3", "Cikis", "Sabahci")
    End Sub
    Private Sub Button12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button12.Click
        ParcaListesiDuzenle(TextBox12, "Ders4", "Cikis", "Sabahci")
    End Sub
    Private Sub Button15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button15.Click
        ParcaListesiDuzenle(TextBox15, "Ders5", "Cikis", "Sabahci")
    End Sub
    Private Sub Button18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button18.Click
        ParcaListesiDuzenle(TextBox18, "Ders6", "Cikis", "Sabahci")
    End Sub
    Private Sub Button21_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button21.Click
        ParcaListesiDuzenle(TextBox21, "Ders7", "Cikis", "Sabahci")
    End Sub
    Private Sub Button24_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button24.Click
        ParcaListesiDuzenle(TextBox24, "Ders8", "Cikis", "Sabahci")
    End Sub
    Private Sub Button27_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button27.Click
        ParcaListesiDuzenle(TextBox27, "Ders9", "Cikis", "Sabahci")
    End Sub
    Private Sub Button30_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button30.Click
        ParcaListesiDuzenle(TextBox30, "Ders10", "Cikis", "Sabahci")
    End Sub
    Private Sub Button33_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button33.Click
        ParcaListesiDuzenle(TextBox33, "Ders11", "Cikis", "Sabahci")
    End Sub
    Private Sub Button36_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button36.Click
        ParcaListesiDuzenle(TextBox36, "Ders12", "Cikis", "Sabahci")
    End Sub
    Private Sub Button39_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button39.Click
        ParcaListesiDuzenle(TextBox39, "Ders13", "Cikis", "Sabahci")
    End Sub
    Private Sub Button42_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button42.Click
        ParcaListesiDuzenle(TextBox42, "Ders14", "Cikis", "Sabahci")
    End Sub
    Private Sub Button45_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button45.Click
        ParcaListesiDuzenle(TextBox45, "Ders15", "Cikis", "Sabahci")
    End Sub

    ''' <summary>
    ''' Lesson-1 Ogretmen button for the Oglenci group, gated by CheckBox77. Unlike the Sabahci
    ''' panel, the button, box and lesson numbers here do not line up. The lesson-1 box is
    ''' TextBox143, while lessons 2 to 15 use TextBox118 down to TextBox105.
    ''' </summary>
    Private Sub Button120_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button120.Click
        ' TextBox143 is passed for Ders1 and is not among the boxes filled by the bulk copy below.
        ParcaListesiDuzenle(TextBox143, "Ders1", "Ogretmen", "Oglenci")
        If CheckBox77.Checked = True Then
            TextBox118.Text = TumuneUygulanacakMuzik
            TextBox117.Text = TumuneUygulanacakMuzik
            TextBox116.Text = TumuneUygulanacakMuzik
            TextBox115.Text = TumuneUygulanacakMuzik
            TextBox114.Text = TumuneUygulanacakMuzik
            TextBox113.Text = TumuneUygulanacakMuzik
            TextBox112.Text = TumuneUygulanacakMuzik
            TextBox111.Text = TumuneUygulanacakMuzik
            TextBox110.Text = TumuneUygulanacakMuzik
            TextBox109.Text = TumuneUygulanacakMuzik
            TextBox108.Text = TumuneUygulanacakMuzik
            TextBox107.Text = TumuneUygulanacakMuzik
            TextBox106.Text = TumuneUygulanacakMuzik
            TextBox105.Text = TumuneUygulanacakMuzik

            ' The Oglenci branch of globalMuzik is written here. The Sabahci entries keep whatever
            ' they held.
            globalMuzik.Oglenci_.Ders_1.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_2.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_3.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_4.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_5.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_6.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_7.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_8.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_9.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_10.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_11.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_12.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_13.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_14.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_15.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            ' The reset matches the other three bulk handlers.
            TumuneUygulanacakMuzik = ""
        End If

    End Sub
    ''' <summary>
    ''' In the Oglenci Ogretmen column, each button edits the box numbered one lower than itself.
    ''' For example, Button119 edits TextBox118 for Ders2, and Button106 edits TextBox105 for
    ''' Ders15. Keep this offset if controls are renumbered.
    ''' </summary>
    Private Sub Button119_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button119.Click
        ParcaListesiDuzenle(TextBox118, "Ders2", "Ogretmen", "Oglenci")
    End Sub
    Private Sub Button118_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button118.Click
        ParcaListesiDuzenle(TextBox117, "Ders3", "Ogretmen", "Oglenci")
    End Sub
    Private Sub Button117_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button117.Click
        ParcaListesiDuzenle(TextBox116, "Ders4", "Ogretmen", "Oglenci")
    End Sub
    Private Sub Button116_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button116.Click
        ParcaListesiDuzenle(TextBox115, "Ders5", "Ogretmen", "Oglenci")
    End Sub
    Private Sub Button115_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button115.Click
        ParcaListesiDuzenle(TextBox114, "Ders6", "Ogretmen", "Oglenci")
    End Sub
    Private Sub Button114_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button114.Click
        ParcaListesiDuzenle(TextBox113, "Ders7", "Ogretmen", "Oglenci")
    End Sub
    Private Sub Button113_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button113.Click
        ParcaListesiDuzenle(TextBox112, "Ders8", "Ogretmen", "Oglenci")
    End Sub
    Private Sub Button112_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button112.Click
        ParcaListesiDuzenle(TextBox111, "Ders9", "Ogretmen", "Oglenci")
    End Sub
    Private Sub Button111_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button111.Click
        ParcaListesiDuzenle(TextBox110, "Ders10", "Ogretmen", "Oglenci")
    End Sub
    Private Sub Button110_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button110.Click
        ParcaListesiDuzenle(TextBox109, "Ders11", "Ogretmen", "Oglenci")
    End Sub
    Private Sub Button109_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button109.Click
        ParcaListesiDuzenle(TextBox108, "Ders12", "Ogretmen", "Oglenci")
    End Sub
    Private Sub Button108_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button108.Click
        ParcaListesiDuzenle(TextBox107, "Ders13", "Ogretmen", "Oglenci")
    End Sub
    Private Sub Button107_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button107.Click
        ParcaListesiDuzenle(TextBox106, "Ders14", "Ogretmen", "Oglenci")
    End Sub
    Private Sub Button106_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button106.Click
        ParcaListesiDuzenle(TextBox105, "Ders15", "Ogretmen", "Oglenci")
    End Sub
    ''' <summary>
    ''' Lesson-1 Cikis button for the Oglenci group, gated by CheckBox76. The lesson-1 box is
    ''' TextBox119; lessons 2 to 15 use TextBox95 down to TextBox82.
    ''' </summary>
    Private Sub Button96_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button96.Click
        ParcaListesiDuzenle(TextBox119, "Ders1", "Cikis", "Oglenci")
        ' As in the other bulk handlers, the copy runs after ParcaListesiDuzenle has returned,
        ' using the value then held in TumuneUygulanacakMuzik.
        If CheckBox76.Checked = True Then
            TextBox95.Text = TumuneUygulanacakMuzik
            TextBox94.Text = TumuneUygulanacakMuzik
            TextBox93.Text = TumuneUygulanacakMuzik
            TextBox92.Text = TumuneUygulanacakMuzik
            TextBox91.Text = TumuneUygulanacakMuzik
            TextBox90.Text = TumuneUygulanacakMuzik
            TextBox89.Text = TumuneUygulanacakMuzik
            TextBox88.Text = TumuneUygulanacakMuzik
            TextBox87.Text = TumuneUygulanacakMuzik
            TextBox86.Text = TumuneUygulanacakMuzik
            TextBox85.Text = TumuneUygulanacakMuzik
            TextBox84.Text = TumuneUygulanacakMuzik
            TextBox83.Text = TumuneUygulanacakMuzik
            TextBox82.Text = TumuneUygulanacakMuzik

            ' All fifteen Oglenci Cikis entries are set, Ders_1 included.
            globalMuzik.Oglenci_.Ders_1.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_2.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_3.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_4.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_5.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_6.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_7.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_8.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_9.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_10.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_11.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_12.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_13.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_14.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            globalMuzik.Oglenci_.Ders_15.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TumuneUygulanacakMuzik = ""
        End If

    End Sub
    ''' <summary>
    ''' In this column, the button and box numbers are equal again: Button95 edits TextBox95 for
    ''' Ders2, down to Button82 editing TextBox82 for Ders15.
    ''' </summary>
    Private Sub Button95_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button95.Click
        ParcaListesiDuzenle(TextBox95, "Ders2", "Cikis", "Oglenci")
    End Sub
    Private Sub Button94_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button94.Click
        ParcaListesiDuzenle(TextBox94, "Ders3", "Cikis", "Oglenci")
    End Sub
    Private Sub Button93_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button93.Click
        ParcaListesiDuzenle(TextBox93, "Ders4", "Cikis", "Oglenci")
    End Sub
    Private Sub Button92_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button92.Click
        ParcaListesiDuzenle(TextBox92, "Ders5", "Cikis", "Oglenci")
    End Sub
    Private Sub Button91_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button91.Click
        ParcaListesiDuzenle(TextBox91, "Ders6", "Cikis", "Oglenci")
    End Sub
    Private Sub Button90_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button90.Click
        ParcaListesiDuzenle(TextBox90, "Ders7", "Cikis", "Oglenci")
    End Sub
    Private Sub Button89_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button89.Click
        ParcaListesiDuzenle(TextBox89, "Ders8", "Cikis", "Oglenci")
    End Sub
    Private Sub Button88_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button88.Click
        ParcaListesiDuzenle(TextBox88, "Ders9", "Cikis", "Oglenci")
    End Sub
    Private Sub Button87_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button87.Click
        ParcaListesiDuzenle(TextBox87, "Ders10", "Cikis", "Oglenci")
    End Sub
    Private Sub Button86_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button86.Click
        ParcaListesiDuzenle(TextBox86, "Ders11", "Cikis", "Oglenci")
    End Sub
    Private Sub Button85_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button85.Click
        ParcaListesiDuzenle(TextBox85, "Ders12", "Cikis", "Oglenci")
    End Sub
    Private Sub Button84_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button84.Click
        ParcaListesiDuzenle(TextBox84, "Ders13", "Cikis", "Oglenci")
    End Sub
    Private Sub Button83_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button83.Click
        ParcaListesiDuzenle(TextBox83, "Ders14", "Cikis", "Oglenci")
    End Sub
    Private Sub Button82_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button82.Click
        ParcaListesiDuzenle(TextBox82, "Ders15", "Cikis", "Oglenci")
    End Sub

    ''' <summary>
    ''' Keeps the Sabahci Ogretmen buttons for lessons 2 to 15 in step with CheckBox74. While it is
    ''' ticked, lesson 1 drives the whole column, so individual edits are blocked. Button2 itself
    ''' stays enabled because it performs the bulk copy.
    ''' </summary>
    Private Sub CheckBox74_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox74.CheckedChanged
        If CheckBox74.Checked = True Then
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
    ''' <summary>
    ''' Same enabling rule for the Sabahci Cikis buttons, Button6 to Button45, driven by CheckBox75.
    ''' Button3 is not affected.
    ''' </summary>
    Private Sub CheckBox75_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox75.CheckedChanged
        If CheckBox75.Checked = True Then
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
        ElseIf CheckBox75.Checked = False Then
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
    ''' Same rule for the Oglenci Ogretmen buttons, Button119 down to Button106, driven by
    ''' CheckBox77. Button120, the lesson-1 button, stays enabled.
    ''' </summary>
    Private Sub CheckBox77_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox77.CheckedChanged
        If CheckBox77.Checked = True Then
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
        ElseIf CheckBox77.Checked = False Then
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
    ''' Same rule for the Oglenci Cikis buttons, Button95 down to Button82, driven by CheckBox76.
    ''' Button96 stays enabled.
    ''' </summary>
    Private Sub CheckBox76_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox76.CheckedChanged
        If CheckBox76.Checked = True Then
            Button95.Enabled = False
            Button94.Enabled = False
            Button93.Enabled = False
            Button92.Enabled = False
            Button91.Enabled = False
            Button90.Enabled = False
            Button89.Enabled = False
            Button88.Enabled = False
            Button87.Enabled = False
            Button86.Enabled = False
            Button85.Enabled = False
            Button84.Enabled = False
            Button83.Enabled = False
            Button82.Enabled = False
        ElseIf CheckBox76.Checked = False Then
            Button95.Enabled = True
            Button94.Enabled = True
            Button93.Enabled = True
            Button92.Enabled = True
            Button91.Enabled = True
            Button90.Enabled = True
            Button89.Enabled = True
            Button88.Enabled = True
            Button87.Enabled = True
            Button86.Enabled = True
            Button85.Enabled = True
            Button84.Enabled = True
            Button83.Enabled = True
            Button82.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Stores the selected level as a string in DersSesSeviyesi. Comparison operators in VB group
    ''' from left to right, so SelectedIndex = -1 = False reads as (SelectedIndex = -1) = False,
    ''' which is true whenever an item is selected. When nothing is selected (index -1), neither
    ''' branch runs and the stored value is unchanged.
    ''' </summary>
    Private Sub CmbDersSaatiSes_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CmbDersSaatiSes.SelectedIndexChanged
        If CmbDersSaatiSes.SelectedIndex <> 0 And CmbDersSaatiSes.SelectedIndex = -1 = False Then
            ' For any item after the first, the item text goes through CUInt and back to a string,
            ' so it must be a non-negative number. For example, an item with text "40" at index 4
            ' stores "40".
            globalMuzik.ListelAyarlar_.DersSesSeviyesi = CStr(CUInt(CmbDersSaatiSes.Text))
        ElseIf CmbDersSaatiSes.SelectedIndex = 0 And CmbDersSaatiSes.SelectedIndex = -1 = False Then
            globalMuzik.ListelAyarlar_.DersSesSeviyesi = "0"
        End If
    End Sub

    ''' <summary>
    ''' Same rules as CmbDersSaatiSes, applied to TenefusSesSeviyesi. Index 0 stores "0", other
    ''' items store their numeric text through CUInt, and index -1 leaves the value unchanged.
    ''' </summary>
    Private Sub CmbTenefusSes_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CmbTenefusSes.SelectedIndexChanged
        If CmbTenefusSes.SelectedIndex <> 0 And CmbTenefusSes.SelectedIndex = -1 = False Then
            globalMuzik.ListelAyarlar_.TenefusSesSeviyesi = CStr(CUInt(CmbTenefusSes.Text))
        ElseIf CmbTenefusSes.SelectedIndex = 0 And CmbTenefusSes.SelectedIndex = -1 = False Then
            globalMuzik.ListelAyarlar_.TenefusSesSeviyesi = "0"
        End If
    End Sub

    ''' <summary>
    ''' Shows the Oglenci panel and hides the Sabahci one. Both panels live on this form, so
    ''' switching between them keeps every text box value.
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button47.Click
        PnlSabahDersMuzik.Visible = False
        PnlOglenDersMuzik.Visible = True
    End Sub
    ''' <summary>
    ''' Replaces the content of the main window's PnlIcerik with a new FrmAnonsYayinlari, created on
    ''' every click.
    ''' </summary>
    Private Sub Button46_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button46.Click
        Dim AnonsEkrani As New FrmAnonsYayinlari
        With AnonsEkrani
            .Dock = DockStyle.Fill
            ' A Form must have TopLevel set to False before it can be added to another control's
            ' Controls collection; otherwise the add throws.
            .TopLevel = False
            ' PanelTemizle is given the host panel before the new screen is added. Whatever it
            ' does to the existing contents is therefore done before the new form appears.
            PanelTemizle(FrmMDI.PnlIcerik)
            FrmMDI.PnlIcerik.Controls.Add(AnonsEkrani)
            .Visible = True
        End With
    End Sub
    ''' <summary>
    ''' Reverse of Button47_Click: shows the Sabahci panel again and hides the Oglenci one.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        PnlSabahDersMuzik.Visible = True
        PnlOglenDersMuzik.Visible = False
    End Sub

    ''' <summary>
    ''' Same embedding steps as Button46_Click, but a new FrmProgramAyarlari is placed into
    ''' PnlIcerik, docked to fill it.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        Dim AyarlarEkrani As New FrmProgramAyarlari
        With AyarlarEkrani
            .Dock = DockStyle.Fill
            .TopLevel = False
            PanelTemizle(FrmMDI.PnlIcerik)
            FrmMDI.PnlIcerik.Controls.Add(AyarlarEkrani)
            .Visible = True
        End With
    End Sub
End Class
