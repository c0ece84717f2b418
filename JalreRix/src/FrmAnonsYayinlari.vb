' Part of a Windows Forms form that shows the announcement text set for each lesson of two daily
' schedules, held in the shared globalMuzik object. AnonslariGetir walks fifteen lessons in each
' of the Sabahci_ and Oglenci_ schedules. For each lesson it copies the Anons_ value of the Giris,
' Ogretmen and Cikis entries into a text box of its own, filling 90 boxes in all. The copy goes
' one way only: the method reads globalMuzik and writes nothing back to it. Because the boxes and
' buttons are declared WithEvents, event handlers can bind to them with Handles clauses.
Partial Public Class FrmAnonsYayinlari
    Inherits System.Windows.Forms.Form

    ' The last picked bell's bare name (kept between picks) and where it starts in the path.
    Dim ZilAdi As String
    Dim BasSayi As Integer

	''' <summary>
	''' These 45 boxes, TextBox1 to TextBox45, show the Sabahci_ schedule. Each lesson n owns three
	''' consecutive numbers: 3n-2 for Giris, 3n-1 for Ogretmen and 3n for Cikis. The declarations
	''' are not in numeric order, so look up a box by its number, not by where it sits in this list.
	''' </summary>
	Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	''' <summary>
	''' These 45 boxes show the Oglenci_ schedule, but their numbers do not follow a per-lesson
	''' formula. The ranges 82 to 95, 105 to 119 and 129 to 144 hold 14, 15 and 16 boxes, which add
	''' up to 45. TextBox119 and TextBox143 break the runs because each belongs to lesson 1. Use the
	''' mapping in AnonslariGetir, not the numbers, to find a box's lesson.
	''' </summary>
	Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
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
	''' <summary>
	''' No code shown here reads or sets these buttons. Declaring them WithEvents only lets handler
	''' methods bind to their Click and other events.
	''' </summary>
	Friend WithEvents Button80 As System.Windows.Forms.Button
	Friend WithEvents Button79 As System.Windows.Forms.Button
	Friend WithEvents Button78 As System.Windows.Forms.Button
	Friend WithEvents Button81 As System.Windows.Forms.Button
	Friend WithEvents Button97 As System.Windows.Forms.Button
	Friend WithEvents Button98 As System.Windows.Forms.Button


    ''' <summary>
    ''' Fills every announcement box from globalMuzik in six blocks: Giris, Ogretmen and Cikis for
    ''' Sabahci_, then the same three for Oglenci_. Each assignment is independent, so the order of
    ''' the blocks does not change the result. Calling it again overwrites whatever the user typed
    ''' with the stored values. It must run after the InitializeComponent part of the partial class
    ''' has created the boxes and after globalMuzik and its lesson objects exist. Otherwise the
    ''' first access to a missing object throws, and the boxes after that point stay unfilled.
    ''' </summary>
    Private Sub AnonslariGetir()

        ' Morning Giris (entry) texts go to the first box of each lesson's triple. Lesson n lands
        ' in TextBox(3n-2). For example, Ders_1 goes to TextBox1, Ders_5 to 3*5-2 = TextBox13, and
        ' Ders_15 to 3*15-2 = TextBox43.
        TextBox1.Text = globalMuzik.Sabahci_.Ders_1.Giris.Anons_
        TextBox4.Text = globalMuzik.Sabahci_.Ders_2.Giris.Anons_
        TextBox7.Text = globalMuzik.Sabahci_.Ders_3.Giris.Anons_
        TextBox10.Text = globalMuzik.Sabahci_.Ders_4.Giris.Anons_
        TextBox13.Text = globalMuzik.Sabahci_.Ders_5.Giris.Anons_
        TextBox16.Text = globalMuzik.Sabahci_.Ders_6.Giris.Anons_
        TextBox19.Text = globalMuzik.Sabahci_.Ders_7.Giris.Anons_
        TextBox22.Text = globalMuzik.Sabahci_.Ders_8.Giris.Anons_
        TextBox25.Text = globalMuzik.Sabahci_.Ders_9.Giris.Anons_
        TextBox28.Text = globalMuzik.Sabahci_.Ders_10.Giris.Anons_
        TextBox31.Text = globalMuzik.Sabahci_.Ders_11.Giris.Anons_
        TextBox34.Text = globalMuzik.Sabahci_.Ders_12.Giris.Anons_
        TextBox37.Text = globalMuzik.Sabahci_.Ders_13.Giris.Anons_
        TextBox40.Text = globalMuzik.Sabahci_.Ders_14.Giris.Anons_
        TextBox43.Text = globalMuzik.Sabahci_.Ders_15.Giris.Anons_

        ' Morning Ogretmen (teacher) texts go to the middle box of each triple, TextBox(3n-1). For
        ' example, Ders_5 goes to 3*5-1 = TextBox14, right next to its Giris box TextBox13.
        TextBox2.Text = globalMuzik.Sabahci_.Ders_1.Ogretmen.Anons_
        TextBox5.Text = globalMuzik.Sabahci_.Ders_2.Ogretmen.Anons_
        TextBox8.Text = globalMuzik.Sabahci_.Ders_3.Ogretmen.Anons_
        TextBox11.Text = globalMuzik.Sabahci_.Ders_4.Ogretmen.Anons_
        TextBox14.Text = globalMuzik.Sabahci_.Ders_5.Ogretmen.Anons_
        TextBox17.Text = globalMuzik.Sabahci_.Ders_6.Ogretmen.Anons_
        TextBox20.Text = globalMuzik.Sabahci_.Ders_7.Ogretmen.Anons_
        TextBox23.Text = globalMuzik.Sabahci_.Ders_8.Ogretmen.Anons_
        TextBox26.Text = globalMuzik.Sabahci_.Ders_9.Ogretmen.Anons_
        TextBox29.Text = globalMuzik.Sabahci_.Ders_10.Ogretmen.Anons_
        TextBox32.Text = globalMuzik.Sabahci_.Ders_11.Ogretmen.Anons_
        TextBox35.Text = globalMuzik.Sabahci_.Ders_12.Ogretmen.Anons_
        TextBox38.Text = globalMuzik.Sabahci_.Ders_13.Ogretmen.Anons_
        TextBox41.Text = globalMuzik.Sabahci_.Ders_14.Ogretmen.Anons_
        TextBox44.Text = globalMuzik.Sabahci_.Ders_15.Ogretmen.Anons_

        ' Morning Cikis (exit) texts close each triple in TextBox(3n). This is why every multiple
        ' of three from 3 to 45 belongs here, for example Ders_5 in TextBox15 and Ders_15 in
        ' TextBox45.
        TextBox3.Text = globalMuzik.Sabahci_.Ders_1.Cikis.Anons_
        TextBox6.Text = globalMuzik.Sabahci_.Ders_2.Cikis.Anons_
        TextBox9.Text = globalMuzik.Sabahci_.Ders_3.Cikis.Anons_
        TextBox12.Text = globalMuzik.Sabahci_.Ders_4.Cikis.Anons_
        TextBox15.Text = globalMuzik.Sabahci_.Ders_5.Cikis.Anons_
        TextBox18.Text = globalMuzik.Sabahci_.Ders_6.Cikis.Anons_
        TextBox21.Text = globalMuzik.Sabahci_.Ders_7.Cikis.Anons_
        TextBox24.Text = globalMuzik.Sabahci_.Ders_8.Cikis.Anons_
        TextBox27.Text = globalMuzik.Sabahci_.Ders_9.Cikis.Anons_
        TextBox30.Text = globalMuzik.Sabahci_.Ders_10.Cikis.Anons_
        TextBox33.Text = globalMuzik.Sabahci_.Ders_11.Cikis.Anons_
        TextBox36.Text = globalMuzik.Sabahci_.Ders_12.Cikis.Anons_
        TextBox39.Text = globalMuzik.Sabahci_.Ders_13.Cikis.Anons_
        TextBox42.Text = globalMuzik.Sabahci_.Ders_14.Cikis.Anons_
        TextBox45.Text = globalMuzik.Sabahci_.Ders_15.Cikis.Anons_

        ' Afternoon Giris texts count down from TextBox144 for Ders_1 to TextBox129 for Ders_15.
        ' TextBox143 is skipped because it holds the Ogretmen text of Ders_1. So Ders_2 lands in
        ' TextBox142, and from there each later lesson is one lower, reaching 129 at Ders_15.
        TextBox144.Text = globalMuzik.Oglenci_.Ders_1.Giris.Anons_
        TextBox142.Text = globalMuzik.Oglenci_.Ders_2.Giris.Anons_
        TextBox141.Text = globalMuzik.Oglenci_.Ders_3.Giris.Anons_
        TextBox140.Text = globalMuzik.Oglenci_.Ders_4.Giris.Anons_
        TextBox139.Text = globalMuzik.Oglenci_.Ders_5.Giris.Anons_
        TextBox138.Text = globalMuzik.Oglenci_.Ders_6.Giris.Anons_
        TextBox137.Text = globalMuzik.Oglenci_.Ders_7.Giris.Anons_
        TextBox136.Text = globalMuzik.Oglenci_.Ders_8.Giris.Anons_
        TextBox135.Text = globalMuzik.Oglenci_.Ders_9.Giris.Anons_
        TextBox134.Text = globalMuzik.Oglenci_.Ders_10.Giris.Anons_
        TextBox133.Text = globalMuzik.Oglenci_.Ders_11.Giris.Anons_
        TextBox132.Text = globalMuzik.Oglenci_.Ders_12.Giris.Anons_
        TextBox131.Text = globalMuzik.Oglenci_.Ders_13.Giris.Anons_
        TextBox130.Text = globalMuzik.Oglenci_.Ders_14.Giris.Anons_
        TextBox129.Text = globalMuzik.Oglenci_.Ders_15.Giris.Anons_

        ' Afternoon Ogretmen texts start at TextBox143 for Ders_1, then jump to TextBox118 for
        ' Ders_2 and count down by one. Ders_n for n of 2 or more lands in TextBox(120-n), so
        ' Ders_15 ends at 120-15 = TextBox105.
        TextBox143.Text = globalMuzik.Oglenci_.Ders_1.Ogretmen.Anons_
        TextBox118.Text = globalMuzik.Oglenci_.Ders_2.Ogretmen.Anons_
        TextBox117.Text = globalMuzik.Oglenci_.Ders_3.Ogretmen.Anons_
        TextBox116.Text = globalMuzik.Oglenci_.Ders_4.Ogretmen.Anons_
        TextBox115.Text = globalMuzik.Oglenci_.Ders_5.Ogretmen.Anons_
        TextBox114.Text = globalMuzik.Oglenci_.Ders_6.Ogretmen.Anons_
        TextBox113.Text = globalMuzik.Oglenci_.Ders_7.Ogretmen.Anons_
        TextBox112.Text = globalMuzik.Oglenci_.Ders_8.Ogretmen.Anons_
        TextBox111.Text = globalMuzik.Oglenci_.Ders_9.Ogretmen.Anons_
        TextBox110.Text = globalMuzik.Oglenci_.Ders_10.Ogretmen.Anons_
        TextBox109.Text = globalMuzik.Oglenci_.Ders_11.Ogretmen.Anons_
        TextBox108.Text = globalMuzik.Oglenci_.Ders_12.Ogretmen.Anons_
        TextBox107.Text = globalMuzik.Oglenci_.Ders_13.Ogretmen.Anons_
        TextBox106.Text = globalMuzik.Oglenci_.Ders_14.Ogretmen.Anons_
        TextBox105.Text = globalMuzik.Oglenci_.Ders_15.Ogretmen.Anons_

        ' Afternoon Cikis texts start at TextBox119 for Ders_1, then jump to TextBox95 for Ders_2
        ' and count down by one. Ders_n for n of 2 or more lands in TextBox(97-n). For example,
        ' Ders_8 goes to 97-8 = TextBox89.
        TextBox119.Text = globalMuzik.Oglenci_.Ders_1.Cikis.Anons_
        TextBox95.Text = globalMuzik.Oglenci_.Ders_2.Cikis.Anons_
        TextBox94.Text = globalMuzik.Oglenci_.Ders_3.Cikis.Anons_
        TextBox93.Text = globalMuzik.Oglenci_.Ders_4.Cikis.Anons_
        TextBox92.Text = globalMuzik.Oglenci_.Ders_5.Cikis.Anons_
        TextBox91.Text = globalMuzik.Oglenci_.Ders_6.Cikis.Anons_
        TextBox90.Text = globalMuzik.Oglenci_.Ders_7.Cikis.Anons_
        TextBox89.Text = globalMuzik.Oglenci_.Ders_8.Cikis.Anons_
        TextBox88.Text = globalMuzik.Oglenci_.Ders_9.Cikis.Anons_
        TextBox87.Text = globalMuzik.Oglenci_.Ders_10.Cikis.Anons_
        TextBox86.Text = globalMuzik.Oglenci_.Ders_11.Cikis.Anons_
        TextBox85.Text = globalMuzik.Oglenci_.Ders_12.Cikis.Anons_
        TextBox84.Text = globalMuzik.Oglenci_.Ders_13.Cikis.Anons_
        TextBox83.Text = globalMuzik.Oglenci_.Ders_14.Cikis.Anons_
        ' This is the last of the 90 assignments: Ders_15 afternoon Cikis goes to 97-15 =
        ' TextBox82, the lowest afternoon box number. Taken together, afternoon lesson 15 uses
        ' TextBox129, TextBox105 and TextBox82, while lesson 1 uses TextBox144, TextBox143 and
        ' TextBox119.
        TextBox82.Text = globalMuzik.Oglenci_.Ders_15.Cikis.Anons_

    End Sub

End Class
