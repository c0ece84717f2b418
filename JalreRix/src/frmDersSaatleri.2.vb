' Fills the form's time boxes from the shared globalMuzik object. It reads the Saat value of
' Giris, Ogretmen and Cikis for Ders_1 through Ders_15 of both Sabahci_ and Oglenci_, and writes
' each one as text into its own control. Data moves one way only, from globalMuzik into the
' controls. Nothing here writes edited values back, so callers decide when to refresh the boxes
' from the shared state.
Partial Public Class FrmDersSaatleri
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes 90 assignments, one per time box (2 groups × 15 lessons × 3 times). Each value is
    ''' shown with its own ToString, with no formatting applied here. If globalMuzik or any
    ''' reference on a chained path is Nothing, a NullReferenceException stops the method partway,
    ''' and the boxes already set keep their new text. Controls that are not named here keep
    ''' whatever text they had.
    ''' </summary>
    Private Sub DersSaatleriniGetir()
        ' The Sabahci_ boxes follow the pattern txtS + two-digit lesson number + slot digit, where
        ' 1 is Giris, 2 is Ogretmen and 3 is Cikis. For example, Ders_2.Cikis goes to txtS023 and
        ' Ders_15.Giris goes to txtS151.
        Me.txtS011.Text = globalMuzik.Sabahci_.Ders_1.Giris.Saat.ToString
        ' This is the one break in the Sabahci_ naming pattern. Ders_1.Ogretmen goes to
        ' MaskedTextBox145, not txtS012, so a rename or a loop built on the txtS pattern must
        ' handle this box separately.
        Me.MaskedTextBox145.Text = globalMuzik.Sabahci_.Ders_1.Ogretmen.Saat.ToString
        Me.txtS013.Text = globalMuzik.Sabahci_.Ders_1.Cikis.Saat.ToString

        Me.txtS021.Text = globalMuzik.Sabahci_.Ders_2.Giris.Saat.ToString
        Me.txtS022.Text = globalMuzik.Sabahci_.Ders_2.Ogretmen.Saat.ToString
        Me.txtS023.Text = globalMuzik.Sabahci_.Ders_2.Cikis.Saat.ToString

        ' From Ders_3 on, the Sabahci_ groups have no blank lines between them, but they follow
        ' the same three-slot order.
        Me.txtS031.Text = globalMuzik.Sabahci_.Ders_3.Giris.Saat.ToString
        Me.txtS032.Text = globalMuzik.Sabahci_.Ders_3.Ogretmen.Saat.ToString
        Me.txtS033.Text = globalMuzik.Sabahci_.Ders_3.Cikis.Saat.ToString
        Me.txtS041.Text = globalMuzik.Sabahci_.Ders_4.Giris.Saat.ToString
        Me.txtS042.Text = globalMuzik.Sabahci_.Ders_4.Ogretmen.Saat.ToString
        Me.txtS043.Text = globalMuzik.Sabahci_.Ders_4.Cikis.Saat.ToString
        Me.txtS051.Text = globalMuzik.Sabahci_.Ders_5.Giris.Saat.ToString
        Me.txtS052.Text = globalMuzik.Sabahci_.Ders_5.Ogretmen.Saat.ToString
        Me.txtS053.Text = globalMuzik.Sabahci_.Ders_5.Cikis.Saat.ToString
        Me.txtS061.Text = globalMuzik.Sabahci_.Ders_6.Giris.Saat.ToString
        Me.txtS062.Text = globalMuzik.Sabahci_.Ders_6.Ogretmen.Saat.ToString
        Me.txtS063.Text = globalMuzik.Sabahci_.Ders_6.Cikis.Saat.ToString
        Me.txtS071.Text = globalMuzik.Sabahci_.Ders_7.Giris.Saat.ToString
        Me.txtS072.Text = globalMuzik.Sabahci_.Ders_7.Ogretmen.Saat.ToString
        Me.txtS073.Text = globalMuzik.Sabahci_.Ders_7.Cikis.Saat.ToString
        Me.txtS081.Text = globalMuzik.Sabahci_.Ders_8.Giris.Saat.ToString
        Me.txtS082.Text = globalMuzik.Sabahci_.Ders_8.Ogretmen.Saat.ToString
        Me.txtS083.Text = globalMuzik.Sabahci_.Ders_8.Cikis.Saat.ToString
        Me.txtS091.Text = globalMuzik.Sabahci_.Ders_9.Giris.Saat.ToString
        Me.txtS092.Text = globalMuzik.Sabahci_.Ders_9.Ogretmen.Saat.ToString
        Me.txtS093.Text = globalMuzik.Sabahci_.Ders_9.Cikis.Saat.ToString
        Me.txtS101.Text = globalMuzik.Sabahci_.Ders_10.Giris.Saat.ToString
        Me.txtS102.Text = globalMuzik.Sabahci_.Ders_10.Ogretmen.Saat.ToString
        Me.txtS103.Text = globalMuzik.Sabahci_.Ders_10.Cikis.Saat.ToString
        Me.txtS111.Text = globalMuzik.Sabahci_.Ders_11.Giris.Saat.ToString
        Me.txtS112.Text = globalMuzik.Sabahci_.Ders_11.Ogretmen.Saat.ToString
        Me.txtS113.Text = globalMuzik.Sabahci_.Ders_11.Cikis.Saat.ToString
        Me.txtS121.Text = globalMuzik.Sabahci_.Ders_12.Giris.Saat.ToString
        Me.txtS122.Text = globalMuzik.Sabahci_.Ders_12.Ogretmen.Saat.ToString
        Me.txtS123.Text = globalMuzik.Sabahci_.Ders_12.Cikis.Saat.ToString
        Me.txtS131.Text = globalMuzik.Sabahci_.Ders_13.Giris.Saat.ToString
        Me.txtS132.Text = globalMuzik.Sabahci_.Ders_13.Ogretmen.Saat.ToString
        Me.txtS133.Text = globalMuzik.Sabahci_.Ders_13.Cikis.Saat.ToString
        Me.txtS141.Text = globalMuzik.Sabahci_.Ders_14.Giris.Saat.ToString
        Me.txtS142.Text = globalMuzik.Sabahci_.Ders_14.Ogretmen.Saat.ToString
        Me.txtS143.Text = globalMuzik.Sabahci_.Ders_14.Cikis.Saat.ToString
        Me.txtS151.Text = globalMuzik.Sabahci_.Ders_15.Giris.Saat.ToString
        Me.txtS152.Text = globalMuzik.Sabahci_.Ders_15.Ogretmen.Saat.ToString
        Me.txtS153.Text = globalMuzik.Sabahci_.Ders_15.Cikis.Saat.ToString

        ' For Oglenci_ Ders_1 to Ders_12, the box numbers count down in even steps of 6 per
        ' lesson. Giris is MaskedTextBox(78-6k), Ogretmen is (76-6k) and Cikis is (74-6k). For
        ' example, with k=12 the boxes are 6, 4 and 2.
        Me.MaskedTextBox72.Text = globalMuzik.Oglenci_.Ders_1.Giris.Saat.ToString
        Me.MaskedTextBox70.Text = globalMuzik.Oglenci_.Ders_1.Ogretmen.Saat.ToString
        Me.MaskedTextBox68.Text = globalMuzik.Oglenci_.Ders_1.Cikis.Saat.ToString
        Me.MaskedTextBox66.Text = globalMuzik.Oglenci_.Ders_2.Giris.Saat.ToString
        Me.MaskedTextBox64.Text = globalMuzik.Oglenci_.Ders_2.Ogretmen.Saat.ToString
        Me.MaskedTextBox62.Text = globalMuzik.Oglenci_.Ders_2.Cikis.Saat.ToString
        Me.MaskedTextBox60.Text = globalMuzik.Oglenci_.Ders_3.Giris.Saat.ToString
        Me.MaskedTextBox58.Text = globalMuzik.Oglenci_.Ders_3.Ogretmen.Saat.ToString
        Me.MaskedTextBox56.Text = globalMuzik.Oglenci_.Ders_3.Cikis.Saat.ToString
        Me.MaskedTextBox54.Text = globalMuzik.Oglenci_.Ders_4.Giris.Saat.ToString
        Me.MaskedTextBox52.Text = globalMuzik.Oglenci_.Ders_4.Ogretmen.Saat.ToString
        Me.MaskedTextBox50.Text = globalMuzik.Oglenci_.Ders_4.Cikis.Saat.ToString
        Me.MaskedTextBox48.Text = globalMuzik.Oglenci_.Ders_5.Giris.Saat.ToString
        Me.MaskedTextBox46.Text = globalMuzik.Oglenci_.Ders_5.Ogretmen.Saat.ToString
        Me.MaskedTextBox44.Text = globalMuzik.Oglenci_.Ders_5.Cikis.Saat.ToString
        Me.MaskedTextBox42.Text = globalMuzik.Oglenci_.Ders_6.Giris.Saat.ToString
        Me.MaskedTextBox40.Text = globalMuzik.Oglenci_.Ders_6.Ogretmen.Saat.ToString
        Me.MaskedTextBox38.Text = globalMuzik.Oglenci_.Ders_6.Cikis.Saat.ToString
        Me.MaskedTextBox36.Text = globalMuzik.Oglenci_.Ders_7.Giris.Saat.ToString
        Me.MaskedTextBox34.Text = globalMuzik.Oglenci_.Ders_7.Ogretmen.Saat.ToString
        Me.MaskedTextBox32.Text = globalMuzik.Oglenci_.Ders_7.Cikis.Saat.ToString
        Me.MaskedTextBox30.Text = globalMuzik.Oglenci_.Ders_8.Giris.Saat.ToString
        Me.MaskedTextBox28.Text = globalMuzik.Oglenci_.Ders_8.Ogretmen.Saat.ToString
        Me.MaskedTextBox26.Text = globalMuzik.Oglenci_.Ders_8.Cikis.Saat.ToString
        Me.MaskedTextBox24.Text = globalMuzik.Oglenci_.Ders_9.Giris.Saat.ToString
        Me.MaskedTextBox22.Text = globalMuzik.Oglenci_.Ders_9.Ogretmen.Saat.ToString
        Me.MaskedTextBox20.Text = globalMuzik.Oglenci_.Ders_9.Cikis.Saat.ToString
        Me.MaskedTextBox18.Text = globalMuzik.Oglenci_.Ders_10.Giris.Saat.ToString
        Me.MaskedTextBox16.Text = globalMuzik.Oglenci_.Ders_10.Ogretmen.Saat.ToString
        Me.MaskedTextBox14.Text = globalMuzik.Oglenci_.Ders_10.Cikis.Saat.ToString
        Me.MaskedTextBox12.Text = globalMuzik.Oglenci_.Ders_11.Giris.Saat.ToString
        Me.MaskedTextBox10.Text = globalMuzik.Oglenci_.Ders_11.Ogretmen.Saat.ToString
        Me.MaskedTextBox8.Text = globalMuzik.Oglenci_.Ders_11.Cikis.Saat.ToString
        Me.MaskedTextBox6.Text = globalMuzik.Oglenci_.Ders_12.Giris.Saat.ToString
        Me.MaskedTextBox4.Text = globalMuzik.Oglenci_.Ders_12.Ogretmen.Saat.ToString
        Me.MaskedTextBox2.Text = globalMuzik.Oglenci_.Ders_12.Cikis.Saat.ToString
        ' For Ders_13 to Ders_15, the numbering switches to odd boxes. Giris is
        ' MaskedTextBox(71-6(k-13)), with Ogretmen 2 lower and Cikis 4 lower. So Ders_13 uses 71,
        ' 69 and 67, and Ders_15 uses 59, 57 and 55.
        Me.MaskedTextBox71.Text = globalMuzik.Oglenci_.Ders_13.Giris.Saat.ToString
        Me.MaskedTextBox69.Text = globalMuzik.Oglenci_.Ders_13.Ogretmen.Saat.ToString
        Me.MaskedTextBox67.Text = globalMuzik.Oglenci_.Ders_13.Cikis.Saat.ToString
        Me.MaskedTextBox65.Text = globalMuzik.Oglenci_.Ders_14.Giris.Saat.ToString
        Me.MaskedTextBox63.Text = globalMuzik.Oglenci_.Ders_14.Ogretmen.Saat.ToString
        Me.MaskedTextBox61.Text = globalMuzik.Oglenci_.Ders_14.Cikis.Saat.ToString
        Me.MaskedTextBox59.Text = globalMuzik.Oglenci_.Ders_15.Giris.Saat.ToString
        Me.MaskedTextBox57.Text = globalMuzik.Oglenci_.Ders_15.Ogretmen.Saat.ToString
        ' This is the last assignment. No validation or refresh step follows, so each box keeps
        ' exactly the string produced by ToString.
        Me.MaskedTextBox55.Text = globalMuzik.Oglenci_.Ders_15.Cikis.Saat.ToString
    End Sub

End Class
