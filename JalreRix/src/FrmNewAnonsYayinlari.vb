' Partial form class that fills a grid of text boxes with announcement strings read from the
' shared TempGlobalMuzik object. AnonslariGetir is the only method here: it copies the Anons_
' value of the Giris, Ogretmen and Cikis entries of Ders_1 through Ders_15, first for Sabahci_ and
' then for Oglenci_, filling 90 boxes in all. Data flows one way, from TempGlobalMuzik into the
' controls, and nothing here writes it back. The control fields are declared WithEvents, so
' Handles clauses in the partial class can attach event handlers to them.
Partial Public Class FrmNewAnonsYayinlari
    Inherits System.Windows.Forms.Form

    ' The last picked bell's bare name (kept between picks) and where it starts in the path.
    Dim ZilAdi As String
    Dim BasSayi As Integer

    ''' <summary>
    ''' TextBox129 through TextBox142 are the Oglenci_ Giris boxes for Ders_15 down to Ders_2.
    ''' AnonslariGetir uses TextBox143 for the Ogretmen entry of Ders_1 and TextBox144 for the Giris
    ''' entry of Ders_1.
    ''' </summary>
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox77 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox78 As System.Windows.Forms.CheckBox
    Friend WithEvents OflZil As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PnlAnonsSabahNew As System.Windows.Forms.Panel
    Friend WithEvents PnlAnonsOglenNew As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button145 As System.Windows.Forms.Button
    Friend WithEvents Button146 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents Label38 As System.Windows.Forms.Label
    Private WithEvents Label37 As System.Windows.Forms.Label
    Private WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button

    ''' <summary>
    ''' Runs 90 straight assignments with no loop, so the link between each box and its data slot
    ''' lives only in the control names used below. Calling it replaces whatever the boxes hold, so
    ''' any unsaved edits in them are lost. It needs TempGlobalMuzik, Sabahci_, Oglenci_ and every
    ''' Ders_n with its Giris, Ogretmen and Cikis members already set. A Nothing anywhere in a chain
    ''' raises NullReferenceException, and the boxes after that point keep their old text.
    ''' </summary>
    Private Sub AnonslariGetir()
        ' Sabahci_ boxes use a stride of three per lesson. For Ders_n, Giris goes to
        ' TextBox(3n-2), Ogretmen to TextBox(3n-1) and Cikis to TextBox(3n). For example, Ders_4
        ' fills TextBox10, TextBox11 and TextBox12, and Ders_15 ends at TextBox45.
        Me.TextBox1.Text = TempGlobalMuzik.Sabahci_.Ders_1.Giris.Anons_
        Me.TextBox4.Text = TempGlobalMuzik.Sabahci_.Ders_2.Giris.Anons_
        Me.TextBox7.Text = TempGlobalMuzik.Sabahci_.Ders_3.Giris.Anons_
        Me.TextBox10.Text = TempGlobalMuzik.Sabahci_.Ders_4.Giris.Anons_
        Me.TextBox13.Text = TempGlobalMuzik.Sabahci_.Ders_5.Giris.Anons_
        Me.TextBox16.Text = TempGlobalMuzik.Sabahci_.Ders_6.Giris.Anons_
        Me.TextBox19.Text = TempGlobalMuzik.Sabahci_.Ders_7.Giris.Anons_
        Me.TextBox22.Text = TempGlobalMuzik.Sabahci_.Ders_8.Giris.Anons_
        Me.TextBox25.Text = TempGlobalMuzik.Sabahci_.Ders_9.Giris.Anons_
        Me.TextBox28.Text = TempGlobalMuzik.Sabahci_.Ders_10.Giris.Anons_
        Me.TextBox31.Text = TempGlobalMuzik.Sabahci_.Ders_11.Giris.Anons_
        Me.TextBox34.Text = TempGlobalMuzik.Sabahci_.Ders_12.Giris.Anons_
        Me.TextBox37.Text = TempGlobalMuzik.Sabahci_.Ders_13.Giris.Anons_
        Me.TextBox40.Text = TempGlobalMuzik.Sabahci_.Ders_14.Giris.Anons_
        Me.TextBox43.Text = TempGlobalMuzik.Sabahci_.Ders_15.Giris.Anons_
        ' Ogretmen values take the middle box of each triple, running from TextBox2 up to
        ' TextBox44.
        Me.TextBox2.Text = TempGlobalMuzik.Sabahci_.Ders_1.Ogretmen.Anons_
        Me.TextBox5.Text = TempGlobalMuzik.Sabahci_.Ders_2.Ogretmen.Anons_
        Me.TextBox8.Text = TempGlobalMuzik.Sabahci_.Ders_3.Ogretmen.Anons_
        Me.TextBox11.Text = TempGlobalMuzik.Sabahci_.Ders_4.Ogretmen.Anons_
        Me.TextBox14.Text = TempGlobalMuzik.Sabahci_.Ders_5.Ogretmen.Anons_
        Me.TextBox17.Text = TempGlobalMuzik.Sabahci_.Ders_6.Ogretmen.Anons_
        Me.TextBox20.Text = TempGlobalMuzik.Sabahci_.Ders_7.Ogretmen.Anons_
        Me.TextBox23.Text = TempGlobalMuzik.Sabahci_.Ders_8.Ogretmen.Anons_
        Me.TextBox26.Text = TempGlobalMuzik.Sabahci_.Ders_9.Ogretmen.Anons_
        Me.TextBox29.Text = TempGlobalMuzik.Sabahci_.Ders_10.Ogretmen.Anons_
        Me.TextBox32.Text = TempGlobalMuzik.Sabahci_.Ders_11.Ogretmen.Anons_
        Me.TextBox35.Text = TempGlobalMuzik.Sabahci_.Ders_12.Ogretmen.Anons_
        Me.TextBox38.Text = TempGlobalMuzik.Sabahci_.Ders_13.Ogretmen.Anons_
        Me.TextBox41.Text = TempGlobalMuzik.Sabahci_.Ders_14.Ogretmen.Anons_
        Me.TextBox44.Text = TempGlobalMuzik.Sabahci_.Ders_15.Ogretmen.Anons_
        ' Cikis values take the last box of each triple, from TextBox3 to TextBox45, which
        ' completes the 45 Sabahci_ boxes.
        Me.TextBox3.Text = TempGlobalMuzik.Sabahci_.Ders_1.Cikis.Anons_
        Me.TextBox6.Text = TempGlobalMuzik.Sabahci_.Ders_2.Cikis.Anons_
        Me.TextBox9.Text = TempGlobalMuzik.Sabahci_.Ders_3.Cikis.Anons_
        Me.TextBox12.Text = TempGlobalMuzik.Sabahci_.Ders_4.Cikis.Anons_
        Me.TextBox15.Text = TempGlobalMuzik.Sabahci_.Ders_5.Cikis.Anons_
        Me.TextBox18.Text = TempGlobalMuzik.Sabahci_.Ders_6.Cikis.Anons_
        Me.TextBox21.Text = TempGlobalMuzik.Sabahci_.Ders_7.Cikis.Anons_
        Me.TextBox24.Text = TempGlobalMuzik.Sabahci_.Ders_8.Cikis.Anons_
        Me.TextBox27.Text = TempGlobalMuzik.Sabahci_.Ders_9.Cikis.Anons_
        Me.TextBox30.Text = TempGlobalMuzik.Sabahci_.Ders_10.Cikis.Anons_
        Me.TextBox33.Text = TempGlobalMuzik.Sabahci_.Ders_11.Cikis.Anons_
        Me.TextBox36.Text = TempGlobalMuzik.Sabahci_.Ders_12.Cikis.Anons_
        Me.TextBox39.Text = TempGlobalMuzik.Sabahci_.Ders_13.Cikis.Anons_
        Me.TextBox42.Text = TempGlobalMuzik.Sabahci_.Ders_14.Cikis.Anons_
        Me.TextBox45.Text = TempGlobalMuzik.Sabahci_.Ders_15.Cikis.Anons_

        ' Oglenci_ numbering counts downward, and Ders_1 breaks the pattern. Giris for Ders_1 goes
        ' to TextBox144, then Ders_n for n from 2 to 15 goes to TextBox(144-n), so Ders_2 lands in
        ' TextBox142 and Ders_15 in TextBox129. TextBox143 is skipped in this block because it
        ' holds the Ogretmen entry of Ders_1.
        Me.TextBox144.Text = TempGlobalMuzik.Oglenci_.Ders_1.Giris.Anons_
        Me.TextBox142.Text = TempGlobalMuzik.Oglenci_.Ders_2.Giris.Anons_
        Me.TextBox141.Text = TempGlobalMuzik.Oglenci_.Ders_3.Giris.Anons_
        Me.TextBox140.Text = TempGlobalMuzik.Oglenci_.Ders_4.Giris.Anons_
        Me.TextBox139.Text = TempGlobalMuzik.Oglenci_.Ders_5.Giris.Anons_
        Me.TextBox138.Text = TempGlobalMuzik.Oglenci_.Ders_6.Giris.Anons_
        Me.TextBox137.Text = TempGlobalMuzik.Oglenci_.Ders_7.Giris.Anons_
        Me.TextBox136.Text = TempGlobalMuzik.Oglenci_.Ders_8.Giris.Anons_
        Me.TextBox135.Text = TempGlobalMuzik.Oglenci_.Ders_9.Giris.Anons_
        Me.TextBox134.Text = TempGlobalMuzik.Oglenci_.Ders_10.Giris.Anons_
        Me.TextBox133.Text = TempGlobalMuzik.Oglenci_.Ders_11.Giris.Anons_
        Me.TextBox132.Text = TempGlobalMuzik.Oglenci_.Ders_12.Giris.Anons_
        Me.TextBox131.Text = TempGlobalMuzik.Oglenci_.Ders_13.Giris.Anons_
        Me.TextBox130.Text = TempGlobalMuzik.Oglenci_.Ders_14.Giris.Anons_
        Me.TextBox129.Text = TempGlobalMuzik.Oglenci_.Ders_15.Giris.Anons_
        ' Ogretmen for Ders_1 uses TextBox143, then Ders_n maps to TextBox(120-n). That puts
        ' Ders_2 in TextBox118, running down to Ders_15 in TextBox105.
        Me.TextBox143.Text = TempGlobalMuzik.Oglenci_.Ders_1.Ogretmen.Anons_
        Me.TextBox118.Text = TempGlobalMuzik.Oglenci_.Ders_2.Ogretmen.Anons_
        Me.TextBox117.Text = TempGlobalMuzik.Oglenci_.Ders_3.Ogretmen.Anons_
        Me.TextBox116.Text = TempGlobalMuzik.Oglenci_.Ders_4.Ogretmen.Anons_
        Me.TextBox115.Text = TempGlobalMuzik.Oglenci_.Ders_5.Ogretmen.Anons_
        Me.TextBox114.Text = TempGlobalMuzik.Oglenci_.Ders_6.Ogretmen.Anons_
        Me.TextBox113.Text = TempGlobalMuzik.Oglenci_.Ders_7.Ogretmen.Anons_
        Me.TextBox112.Text = TempGlobalMuzik.Oglenci_.Ders_8.Ogretmen.Anons_
        Me.TextBox111.Text = TempGlobalMuzik.Oglenci_.Ders_9.Ogretmen.Anons_
        Me.TextBox110.Text = TempGlobalMuzik.Oglenci_.Ders_10.Ogretmen.Anons_
        Me.TextBox109.Text = TempGlobalMuzik.Oglenci_.Ders_11.Ogretmen.Anons_
        Me.TextBox108.Text = TempGlobalMuzik.Oglenci_.Ders_12.Ogretmen.Anons_
        Me.TextBox107.Text = TempGlobalMuzik.Oglenci_.Ders_13.Ogretmen.Anons_
        Me.TextBox106.Text = TempGlobalMuzik.Oglenci_.Ders_14.Ogretmen.Anons_
        Me.TextBox105.Text = TempGlobalMuzik.Oglenci_.Ders_15.Ogretmen.Anons_
        ' Cikis for Ders_1 uses TextBox119, then Ders_n maps to TextBox(97-n). That puts Ders_2 in
        ' TextBox95, running down to Ders_15 in TextBox82. Moving or renaming any of these boxes
        ' means changing the matching line here.
        Me.TextBox119.Text = TempGlobalMuzik.Oglenci_.Ders_1.Cikis.Anons_
        Me.TextBox95.Text = TempGlobalMuzik.Oglenci_.Ders_2.Cikis.Anons_
        Me.TextBox94.Text = TempGlobalMuzik.Oglenci_.Ders_3.Cikis.Anons_
        Me.TextBox93.Text = TempGlobalMuzik.Oglenci_.Ders_4.Cikis.Anons_
        Me.TextBox92.Text = TempGlobalMuzik.Oglenci_.Ders_5.Cikis.Anons_
        Me.TextBox91.Text = TempGlobalMuzik.Oglenci_.Ders_6.Cikis.Anons_
        Me.TextBox90.Text = TempGlobalMuzik.Oglenci_.Ders_7.Cikis.Anons_
        Me.TextBox89.Text = TempGlobalMuzik.Oglenci_.Ders_8.Cikis.Anons_
        Me.TextBox88.Text = TempGlobalMuzik.Oglenci_.Ders_9.Cikis.Anons_
        Me.TextBox87.Text = TempGlobalMuzik.Oglenci_.Ders_10.Cikis.Anons_
        Me.TextBox86.Text = TempGlobalMuzik.Oglenci_.Ders_11.Cikis.Anons_
        Me.TextBox85.Text = TempGlobalMuzik.Oglenci_.Ders_12.Cikis.Anons_
        Me.TextBox84.Text = TempGlobalMuzik.Oglenci_.Ders_13.Cikis.Anons_
        Me.TextBox83.Text = TempGlobalMuzik.Oglenci_.Ders_14.Cikis.Anons_
        Me.TextBox82.Text = TempGlobalMuzik.Oglenci_.Ders_15.Cikis.Anons_
    End Sub
End Class
