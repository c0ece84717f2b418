' Assigns MuzikAdi_ values for fifteen lessons in four columns: Ogretmen and Cikis, each under
' Sabahci and Oglenci. It mirrors them in a grid of text boxes and stores volume levels in
' TempGlobalMuzik. Each row button passes its own text box plus a lesson key, column key and group
' key to ParcaListesiDuzenle. The Ders1 button of a column can also copy TumuneUygulanacakMuzik to
' the other fourteen rows and to all fifteen TempGlobalMuzik entries of that column, then reset
' it. Ticking a column's checkbox disables its Ders2 to Ders15 buttons so only the Ders1 button
' edits that column. The remaining buttons swap the visible group panel or replace the FrmMDI
' content panel with another hosted form.
Partial Public Class FrmNewDersMuzikleri
    Inherits Form

    ''' <summary>
    ''' Ders1 button of the Sabahci Ogretmen column. It copies whatever TumuneUygulanacakMuzik holds
    ''' once ParcaListesiDuzenle returns, and only when CheckBox74 is ticked. With the box unticked
    ''' only the single call runs and TumuneUygulanacakMuzik is left unchanged.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Every handler in this class pairs one text box with one triple of lesson key, column key
        ' and group key. If rows are rearranged, the text box and the strings must be changed
        ' together.
        ParcaListesiDuzenle(TextBox2, "Ders1", "Ogretmen", "Sabahci")
        ' The copy reads TumuneUygulanacakMuzik only after the call above has returned, so moving
        ' this block before the call would copy whatever value was there from earlier.
        If CheckBox74.Checked = True Then
            ' These fourteen boxes are the ones edited by Button5 through Button44 (Ders2 to
            ' Ders15). TextBox2 is not written here, so it keeps whatever the call above left in
            ' it.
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
            ' Ders_1 is written too, so all fifteen model entries match even though the text box
            ' list skips Ders1. Rows and model entries are kept in two separate lists, so adding a
            ' lesson means extending both.
            TempGlobalMuzik.Sabahci_.Ders_1.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_2.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_3.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_4.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_5.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_6.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_7.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_8.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_9.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_10.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_11.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_12.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_13.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_14.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_15.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            ' The reset happens only inside the ticked branch. All four bulk blocks read this same
            ' variable, so clearing it keeps a value used here from being copied again by another
            ' column's bulk copy.
            TumuneUygulanacakMuzik = ""
        End If
    End Sub

    ''' <summary>
    ''' The Ders2 to Ders15 handlers of this column only forward their own text box and keys.
    ''' CheckBox74 disables them while it is ticked, so they can run only when that box is clear.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ParcaListesiDuzenle(TextBox5, "Ders2", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ParcaListesiDuzenle(TextBox8, "Ders3", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ParcaListesiDuzenle(TextBox11, "Ders4", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ParcaListesiDuzenle(TextBox14, "Ders5", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ParcaListesiDuzenle(TextBox17, "Ders6", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        ParcaListesiDuzenle(TextBox20, "Ders7", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        ParcaListesiDuzenle(TextBox23, "Ders8", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        ParcaListesiDuzenle(TextBox26, "Ders9", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        ParcaListesiDuzenle(TextBox29, "Ders10", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        ParcaListesiDuzenle(TextBox32, "Ders11", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        ParcaListesiDuzenle(TextBox35, "Ders12", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        ParcaListesiDuzenle(TextBox38, "Ders13", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        ParcaListesiDuzenle(TextBox41, "Ders14", "Ogretmen", "Sabahci")
    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        ParcaListesiDuzenle(TextBox44, "Ders15", "Ogretmen", "Sabahci")
    End Sub

    ''' <summary>
    ''' Same pattern as Button2_Click for the Sabahci Cikis column. It is paired with CheckBox75 and
    ''' with the text boxes of Button6 through Button45.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ParcaListesiDuzenle(TextBox3, "Ders1", "Cikis", "Sabahci")
        ' The checkbox is read at click time, so the bulk copy follows the box state at the moment
        ' of the click.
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
            TempGlobalMuzik.Sabahci_.Ders_1.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_2.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_3.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_4.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_5.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_6.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_7.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_8.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_9.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_10.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_11.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_12.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_13.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_14.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Sabahci_.Ders_15.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TumuneUygulanacakMuzik = ""
        End If
    End Sub

    ''' <summary>
    ''' Ders2 row of the Sabahci Cikis column. It is disabled while CheckBox75 is ticked.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ParcaListesiDuzenle(TextBox6, "Ders2", "Cikis", "Sabahci")
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ParcaListesiDuzenle(TextBox9, "Ders3", "Cikis", "Sabahci")
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ParcaListesiDuzenle(TextBox12, "Ders4", "Cikis", "Sabahci")
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ParcaListesiDuzenle(TextBox15, "Ders5", "Cikis", "Sabahci")
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ParcaListesiDuzenle(TextBox18, "Ders6", "Cikis", "Sabahci")
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        ParcaListesiDuzenle(TextBox21, "Ders7", "Cikis", "Sabahci")
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        ParcaListesiDuzenle(TextBox24, "Ders8", "Cikis", "Sabahci")
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        ParcaListesiDuzenle(TextBox27, "Ders9", "Cikis", "Sabahci")
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        ParcaListesiDuzenle(TextBox30, "Ders10", "Cikis", "Sabahci")
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        ParcaListesiDuzenle(TextBox33, "Ders11", "Cikis", "Sabahci")
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        ParcaListesiDuzenle(TextBox36, "Ders12", "Cikis", "Sabahci")
    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        ParcaListesiDuzenle(TextBox39, "Ders13", "Cikis", "Sabahci")
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        ParcaListesiDuzenle(TextBox42, "Ders14", "Cikis", "Sabahci")
    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        ParcaListesiDuzenle(TextBox45, "Ders15", "Cikis", "Sabahci")
    End Sub

    ''' <summary>
    ''' Ders1 button of the Oglenci Ogretmen column. Its own box is TextBox143, while the Ders2 to
    ''' Ders15 rows use TextBox118 down to TextBox105, so control numbers run downward and do not
    ''' follow the lesson number.
    ''' </summary>
    Private Sub Button120_Click(sender As Object, e As EventArgs) Handles Button120.Click
        ParcaListesiDuzenle(TextBox143, "Ders1", "Ogretmen", "Oglenci")
        ' CheckBox77 governs this column and CheckBox76 governs Oglenci Cikis, so checkbox numbers
        ' do not follow the column order.
        If CheckBox77.Checked = True Then
            ' In this group TextBox118 is Ders2 and TextBox105 is Ders15, matching the Button119
            ' to Button106 handlers. The list must stay in step with those handlers.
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
            ' Oglenci_ is a separate branch from Sabahci_, so this bulk copy leaves both Sabahci
            ' columns as they were.
            TempGlobalMuzik.Oglenci_.Ders_1.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_2.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_3.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_4.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_5.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_6.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_7.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_8.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_9.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_10.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_11.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_12.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_13.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_14.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_15.Ogretmen.MuzikAdi_ = TumuneUygulanacakMuzik
            TumuneUygulanacakMuzik = ""
        End If
    End Sub

    ''' <summary>
    ''' In this column the button number is one above its text box number (Button119 with
    ''' TextBox118), unlike the Sabahci handlers where the two numbers match.
    ''' </summary>
    Private Sub Button119_Click(sender As Object, e As EventArgs) Handles Button119.Click
        ParcaListesiDuzenle(TextBox118, "Ders2", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button118_Click(sender As Object, e As EventArgs) Handles Button118.Click
        ParcaListesiDuzenle(TextBox117, "Ders3", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button117_Click(sender As Object, e As EventArgs) Handles Button117.Click
        ParcaListesiDuzenle(TextBox116, "Ders4", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button116_Click(sender As Object, e As EventArgs) Handles Button116.Click
        ParcaListesiDuzenle(TextBox115, "Ders5", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button115_Click(sender As Object, e As EventArgs) Handles Button115.Click
        ParcaListesiDuzenle(TextBox114, "Ders6", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button114_Click(sender As Object, e As EventArgs) Handles Button114.Click
        ParcaListesiDuzenle(TextBox113, "Ders7", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button113_Click(sender As Object, e As EventArgs) Handles Button113.Click
        ParcaListesiDuzenle(TextBox112, "Ders8", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button112_Click(sender As Object, e As EventArgs) Handles Button112.Click
        ParcaListesiDuzenle(TextBox111, "Ders9", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button111_Click(sender As Object, e As EventArgs) Handles Button111.Click
        ParcaListesiDuzenle(TextBox110, "Ders10", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button110_Click(sender As Object, e As EventArgs) Handles Button110.Click
        ParcaListesiDuzenle(TextBox109, "Ders11", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button109_Click(sender As Object, e As EventArgs) Handles Button109.Click
        ParcaListesiDuzenle(TextBox108, "Ders12", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button108_Click(sender As Object, e As EventArgs) Handles Button108.Click
        ParcaListesiDuzenle(TextBox107, "Ders13", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button107_Click(sender As Object, e As EventArgs) Handles Button107.Click
        ParcaListesiDuzenle(TextBox106, "Ders14", "Ogretmen", "Oglenci")
    End Sub

    Private Sub Button106_Click(sender As Object, e As EventArgs) Handles Button106.Click
        ParcaListesiDuzenle(TextBox105, "Ders15", "Ogretmen", "Oglenci")
    End Sub

    ''' <summary>
    ''' Ders1 button of the Oglenci Cikis column, gated by CheckBox76. Its own box is TextBox119,
    ''' while Ders2 to Ders15 use TextBox95 down to TextBox82.
    ''' </summary>
    Private Sub Button96_Click(sender As Object, e As EventArgs) Handles Button96.Click
        ParcaListesiDuzenle(TextBox119, "Ders1", "Cikis", "Oglenci")
        ' When ticked, the same four steps as the other bulk blocks run: fourteen text boxes,
        ' fifteen Oglenci_ Cikis entries, then the reset of the shared variable.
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
            TempGlobalMuzik.Oglenci_.Ders_1.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_2.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_3.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_4.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_5.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_6.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_7.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_8.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_9.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_10.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_11.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_12.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_13.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_14.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TempGlobalMuzik.Oglenci_.Ders_15.Cikis.MuzikAdi_ = TumuneUygulanacakMuzik
            TumuneUygulanacakMuzik = ""
        End If
    End Sub

    ''' <summary>
    ''' Here button and text box share a number (Button95 with TextBox95), unlike the Oglenci
    ''' Ogretmen column.
    ''' </summary>
    Private Sub Button95_Click(sender As Object, e As EventArgs) Handles Button95.Click
        ParcaListesiDuzenle(TextBox95, "Ders2", "Cikis", "Oglenci")
    End Sub

    Private Sub Button94_Click(sender As Object, e As EventArgs) Handles Button94.Click
        ParcaListesiDuzenle(TextBox94, "Ders3", "Cikis", "Oglenci")
    End Sub

    Private Sub Button93_Click(sender As Object, e As EventArgs) Handles Button93.Click
        ParcaListesiDuzenle(TextBox93, "Ders4", "Cikis", "Oglenci")
    End Sub

    Private Sub Button92_Click(sender As Object, e As EventArgs) Handles Button92.Click
        ParcaListesiDuzenle(TextBox92, "Ders5", "Cikis", "Oglenci")
    End Sub

    Private Sub Button91_Click(sender As Object, e As EventArgs) Handles Button91.Click
        ParcaListesiDuzenle(TextBox91, "Ders6", "Cikis", "Oglenci")
    End Sub

    Private Sub Button90_Click(sender As Object, e As EventArgs) Handles Button90.Click
        ParcaListesiDuzenle(TextBox90, "Ders7", "Cikis", "Oglenci")
    End Sub

    Private Sub Button89_Click(sender As Object, e As EventArgs) Handles Button89.Click
        ParcaListesiDuzenle(TextBox89, "Ders8", "Cikis", "Oglenci")
    End Sub

    Private Sub Button88_Click(sender As Object, e As EventArgs) Handles Button88.Click
        ParcaListesiDuzenle(TextBox88, "Ders9", "Cikis", "Oglenci")
    End Sub

    Private Sub Button87_Click(sender As Object, e As EventArgs) Handles Button87.Click
        ParcaListesiDuzenle(TextBox87, "Ders10", "Cikis", "Oglenci")
    End Sub

    Private Sub Button86_Click(sender As Object, e As EventArgs) Handles Button86.Click
        ParcaListesiDuzenle(TextBox86, "Ders11", "Cikis", "Oglenci")
    End Sub

    Private Sub Button85_Click(sender As Object, e As EventArgs) Handles Button85.Click
        ParcaListesiDuzenle(TextBox85, "Ders12", "Cikis", "Oglenci")
    End Sub

    Private Sub Button84_Click(sender As Object, e As EventArgs) Handles Button84.Click
        ParcaListesiDuzenle(TextBox84, "Ders13", "Cikis", "Oglenci")
    End Sub

    Private Sub Button83_Click(sender As Object, e As EventArgs) Handles Button83.Click
        ParcaListesiDuzenle(TextBox83, "Ders14", "Cikis", "Oglenci")
    End Sub

    Private Sub Button82_Click(sender As Object, e As EventArgs) Handles Button82.Click
        ParcaListesiDuzenle(TextBox82, "Ders15", "Cikis", "Oglenci")
    End Sub

    ''' <summary>
    ''' Locks or unlocks the Ders2 to Ders15 buttons of the Sabahci Ogretmen column. Button2 stays
    ''' enabled because it is the one that performs the bulk copy. Only Enabled changes here, so
    ''' ticking the box by itself copies nothing and leaves existing entries intact.
    ''' </summary>
    Private Sub CheckBox74_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox74.CheckedChanged
        ' Checked is a Boolean, so this branch and the ElseIf below between them cover every
        ' state.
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
    ''' Same locking for the Sabahci Cikis column, Button6 to Button45. Button3 stays enabled to run
    ''' the bulk copy.
    ''' </summary>
    Private Sub CheckBox75_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox75.CheckedChanged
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
    ''' Locks the Oglenci Ogretmen rows, Button119 to Button106. Button120 stays enabled to run the
    ''' bulk copy.
    ''' </summary>
    Private Sub CheckBox77_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox77.CheckedChanged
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
    ''' Locks the Oglenci Cikis rows, Button95 to Button82. Button96 stays enabled to run the bulk
    ''' copy.
    ''' </summary>
    Private Sub CheckBox76_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox76.CheckedChanged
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
    ''' Stores the lesson volume as a string. The first list item is never parsed and always yields
    ''' "0", so its display text can be any label.
    ''' </summary>
    Private Sub CmbDersSaatiSes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbDersSaatiSes.SelectedIndexChanged
        If CmbDersSaatiSes.SelectedIndex <> 0 Then
            ' CUInt parses the text and CStr turns it back into text, normalising it: "075" is
            ' stored as "75" and "7.6" rounds to "8". Non-numeric text raises InvalidCastException
            ' and a negative number raises OverflowException. A SelectedIndex of -1 also takes
            ' this branch and parses Text.
            TempGlobalMuzik.ListelAyarlar_.DersSesSeviyesi = CStr(CUInt(CmbDersSaatiSes.Text))
        ElseIf CmbDersSaatiSes.SelectedIndex = 0 Then
            ' CStr(0UI) gives "0", so choosing index 0 stores the same string as an item whose
            ' text is 0.
            TempGlobalMuzik.ListelAyarlar_.DersSesSeviyesi = CStr(0UI)
        End If
    End Sub

    ''' <summary>
    ''' Same conversion rules as the lesson volume, writing TenefusSesSeviyesi instead. Index 0
    ''' stores "0" without reading the text.
    ''' </summary>
    Private Sub CmbTenefusSes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbTenefusSes.SelectedIndexChanged
        If CmbTenefusSes.SelectedIndex <> 0 Then
            TempGlobalMuzik.ListelAyarlar_.TenefusSesSeviyesi = CStr(CUInt(CmbTenefusSes.Text))
        ElseIf CmbTenefusSes.SelectedIndex = 0 Then
            TempGlobalMuzik.ListelAyarlar_.TenefusSesSeviyesi = CStr(0UI)
        End If
    End Sub

    ''' <summary>
    ''' Puts a new FrmNewAnonsYayinlari instance into FrmMDI.PnlIcerik. A fresh instance is created
    ''' on each click, and this class keeps no reference to it.
    ''' </summary>
    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        Dim FrmAnons As New FrmNewAnonsYayinlari
        ' Dock Fill sizes the hosted form to the panel and keeps it matched when the panel is
        ' resized.
        FrmAnons.Dock = DockStyle.Fill
        ' A form must have TopLevel set to False before it can go into another control's Controls
        ' collection, because Controls.Add throws ArgumentException for a top-level form.
        FrmAnons.TopLevel = False
        ' PanelTemizle receives the host panel before the add, so it sees the panel without the
        ' new form in it.
        PanelTemizle(My.Forms.FrmMDI.PnlIcerik)
        My.Forms.FrmMDI.PnlIcerik.Controls.Add(FrmAnons)
        ' The form is shown only after it has been parented and docked, so it first appears inside
        ' the panel at its final size.
        FrmAnons.Visible = True
    End Sub

    ''' <summary>
    ''' Shows the Oglenci panel and hides the Sabahci one. Only visibility changes, so values in
    ''' either panel's controls are kept.
    ''' </summary>
    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        PnlDersMuzikleriSabahNew.Visible = False
        PnlDersMuzikleriOglenNew.Visible = True
    End Sub

    ''' <summary>
    ''' Same embedding steps as Button48_Click, hosting FrmProgramAyarlari instead. The order of
    ''' TopLevel, PanelTemizle, Add and Visible matters for the same reasons.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim FrmAyar As New FrmProgramAyarlari
        FrmAyar.Dock = DockStyle.Fill
        FrmAyar.TopLevel = False
        PanelTemizle(My.Forms.FrmMDI.PnlIcerik)
        My.Forms.FrmMDI.PnlIcerik.Controls.Add(FrmAyar)
        FrmAyar.Visible = True
    End Sub

    ''' <summary>
    ''' Reverse of Button49_Click: shows the Sabahci panel again and hides the Oglenci panel.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        PnlDersMuzikleriSabahNew.Visible = True
        PnlDersMuzikleriOglenNew.Visible = False
    End Sub

End Class
