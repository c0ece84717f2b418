' Wires a grid of masked time boxes on the lesson-hours form to shared update routines, and
' provides two buttons that leave the form. Every TextChanged handler here passes its own box, a
' lesson key from Ders_1 to Ders_24 and a column name, Ogretmen or Cikis, to SaatGuncelleOglenci,
' except the MaskedTextBox145 handler, which goes to SaatGuncelleSabahci. Because TextChanged
' fires on every edit, including text set from code, those routines run once per change. One
' button embeds a new FrmNewDersZilleri inside FrmMDI.PnlIcerik. The other removes the last
' numbered Program_ section from the music ini file, steps the Son_Liste counter back by one,
' closes this form and refreshes FrmMDI.
Imports MedkaFixed

Partial Public Class FrmNewDersSaatleri
    Inherits System.Windows.Forms.Form

#Region "Derss saatleri"
    ''' <summary>
    ''' The Ogretmen handlers for Ders_4 to Ders_12 follow a fixed numbering: the box number starts
    ''' at 52 and drops by 6 for each lesson past Ders_4, so Ders_8 gives 52 - 6 × 4 = 28, matching
    ''' MaskedTextBox28. When adding or renumbering boxes, the handler name, the Handles clause and
    ''' the first argument must all name the same box, or one box will update another lesson's
    ''' entry.
    ''' </summary>
    Private Sub MaskedTextBox52_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox52.TextChanged
        ' The box is passed by its field name rather than through sender, so the routine receives
        ' the control itself alongside the lesson key and column name.
        SaatGuncelleOglenci(MaskedTextBox52, "Ders_4", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox46_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox46.TextChanged
        SaatGuncelleOglenci(MaskedTextBox46, "Ders_5", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox40.TextChanged
        SaatGuncelleOglenci(MaskedTextBox40, "Ders_6", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox34.TextChanged
        SaatGuncelleOglenci(MaskedTextBox34, "Ders_7", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox28.TextChanged
        SaatGuncelleOglenci(MaskedTextBox28, "Ders_8", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox22.TextChanged
        SaatGuncelleOglenci(MaskedTextBox22, "Ders_9", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox16.TextChanged
        SaatGuncelleOglenci(MaskedTextBox16, "Ders_10", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox10.TextChanged
        SaatGuncelleOglenci(MaskedTextBox10, "Ders_11", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox4.TextChanged
        SaatGuncelleOglenci(MaskedTextBox4, "Ders_12", "Ogretmen")
    End Sub


    ''' <summary>
    ''' For Ders_13 to Ders_24 the Ogretmen numbering restarts at 69 and again drops by 6 per
    ''' lesson: Ders_24 gives 69 - 6 × 11 = 3, matching MaskedTextBox3.
    ''' </summary>
    Private Sub MaskedTextBox69_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox69.TextChanged
        SaatGuncelleOglenci(MaskedTextBox69, "Ders_13", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox63_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox63.TextChanged
        SaatGuncelleOglenci(MaskedTextBox63, "Ders_14", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox57_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox57.TextChanged
        SaatGuncelleOglenci(MaskedTextBox57, "Ders_15", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox51_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox51.TextChanged
        SaatGuncelleOglenci(MaskedTextBox51, "Ders_16", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox45_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox45.TextChanged
        SaatGuncelleOglenci(MaskedTextBox45, "Ders_17", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox39.TextChanged
        SaatGuncelleOglenci(MaskedTextBox39, "Ders_18", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox33_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox33.TextChanged
        SaatGuncelleOglenci(MaskedTextBox33, "Ders_19", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox27.TextChanged
        SaatGuncelleOglenci(MaskedTextBox27, "Ders_20", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox21.TextChanged
        SaatGuncelleOglenci(MaskedTextBox21, "Ders_21", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox15.TextChanged
        SaatGuncelleOglenci(MaskedTextBox15, "Ders_22", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox9.TextChanged
        SaatGuncelleOglenci(MaskedTextBox9, "Ders_23", "Ogretmen")
    End Sub

    Private Sub MaskedTextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox3.TextChanged
        SaatGuncelleOglenci(MaskedTextBox3, "Ders_24", "Ogretmen")
    End Sub

    ''' <summary>
    ''' The Cikis handlers for Ders_1 to Ders_12 start at 68 and drop by 6, so Ders_12 is 68 - 66 =
    ''' 2; where both columns appear, the Cikis box is numbered 2 below the Ogretmen box of the same
    ''' lesson, e.g. 52 and 50 for Ders_4.
    ''' </summary>
    Private Sub MaskedTextBox68_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox68.TextChanged
        SaatGuncelleOglenci(MaskedTextBox68, "Ders_1", "Cikis")
    End Sub

    Private Sub MaskedTextBox62_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox62.TextChanged
        SaatGuncelleOglenci(MaskedTextBox62, "Ders_2", "Cikis")
    End Sub

    Private Sub MaskedTextBox56_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox56.TextChanged
        SaatGuncelleOglenci(MaskedTextBox56, "Ders_3", "Cikis")
    End Sub

    Private Sub MaskedTextBox50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox50.TextChanged
        SaatGuncelleOglenci(MaskedTextBox50, "Ders_4", "Cikis")
    End Sub

    Private Sub MaskedTextBox44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox44.TextChanged
        SaatGuncelleOglenci(MaskedTextBox44, "Ders_5", "Cikis")
    End Sub

    Private Sub MaskedTextBox38_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox38.TextChanged
        SaatGuncelleOglenci(MaskedTextBox38, "Ders_6", "Cikis")
    End Sub

    Private Sub MaskedTextBox32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox32.TextChanged
        SaatGuncelleOglenci(MaskedTextBox32, "Ders_7", "Cikis")
    End Sub

    Private Sub MaskedTextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox26.TextChanged
        SaatGuncelleOglenci(MaskedTextBox26, "Ders_8", "Cikis")
    End Sub

    Private Sub MaskedTextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox20.TextChanged
        SaatGuncelleOglenci(MaskedTextBox20, "Ders_9", "Cikis")
    End Sub

    Private Sub MaskedTextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox14.TextChanged
        SaatGuncelleOglenci(MaskedTextBox14, "Ders_10", "Cikis")
    End Sub

    Private Sub MaskedTextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox8.TextChanged
        SaatGuncelleOglenci(MaskedTextBox8, "Ders_11", "Cikis")
    End Sub

    Private Sub MaskedTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox2.TextChanged
        SaatGuncelleOglenci(MaskedTextBox2, "Ders_12", "Cikis")
    End Sub

    ''' <summary>
    ''' Ders_13 to Ders_24 restart at 67 and drop by 6, ending at Ders_24 with 67 - 66 = 1; again 2
    ''' below the Ogretmen box of the same lesson, e.g. 69 and 67 for Ders_13.
    ''' </summary>
    Private Sub MaskedTextBox67_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox67.TextChanged
        SaatGuncelleOglenci(MaskedTextBox67, "Ders_13", "Cikis")
    End Sub

    Private Sub MaskedTextBox61_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox61.TextChanged
        SaatGuncelleOglenci(MaskedTextBox61, "Ders_14", "Cikis")
    End Sub

    Private Sub MaskedTextBox55_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox55.TextChanged
        SaatGuncelleOglenci(MaskedTextBox55, "Ders_15", "Cikis")
    End Sub

    Private Sub MaskedTextBox49_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox49.TextChanged
        SaatGuncelleOglenci(MaskedTextBox49, "Ders_16", "Cikis")
    End Sub

    Private Sub MaskedTextBox43_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox43.TextChanged
        SaatGuncelleOglenci(MaskedTextBox43, "Ders_17", "Cikis")
    End Sub

    Private Sub MaskedTextBox37_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox37.TextChanged
        SaatGuncelleOglenci(MaskedTextBox37, "Ders_18", "Cikis")
    End Sub

    Private Sub MaskedTextBox31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox31.TextChanged
        SaatGuncelleOglenci(MaskedTextBox31, "Ders_19", "Cikis")
    End Sub

    Private Sub MaskedTextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox25.TextChanged
        SaatGuncelleOglenci(MaskedTextBox25, "Ders_20", "Cikis")
    End Sub

    Private Sub MaskedTextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox19.TextChanged
        SaatGuncelleOglenci(MaskedTextBox19, "Ders_21", "Cikis")
    End Sub

    Private Sub MaskedTextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox13.TextChanged
        SaatGuncelleOglenci(MaskedTextBox13, "Ders_22", "Cikis")
    End Sub

    Private Sub MaskedTextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox7.TextChanged
        SaatGuncelleOglenci(MaskedTextBox7, "Ders_23", "Cikis")
    End Sub

    Private Sub MaskedTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox1.TextChanged
        SaatGuncelleOglenci(MaskedTextBox1, "Ders_24", "Cikis")
    End Sub

    ''' <summary>
    ''' In this file, only this handler calls SaatGuncelleSabahci instead of SaatGuncelleOglenci,
    ''' for the Ogretmen column of Ders_1; switching it to the other routine would change which
    ''' update path that lesson's time takes.
    ''' </summary>
    Private Sub MaskedTextBox145_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox145.TextChanged
        SaatGuncelleSabahci(MaskedTextBox145, "Ders_1", "Ogretmen")
    End Sub

    ''' <summary>
    ''' Replaces the content of FrmMDI's panel with a new FrmNewDersZilleri instead of opening a
    ''' separate window; this form is not closed here.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Dim ZilEkrani As New FrmNewDersZilleri
        ' Docking to Fill makes the embedded form take the full size of the panel and follow it
        ' when the panel is resized.
        ZilEkrani.Dock = DockStyle.Fill
        ' Windows Forms refuses to add a top-level form to another control's Controls collection,
        ' so TopLevel must be cleared before the Add below.
        ZilEkrani.TopLevel = False
        ' Called before Add, so the new form is not yet in the panel when PanelTemizle handles it.
        PanelTemizle(FrmMDI.PnlIcerik)
        FrmMDI.PnlIcerik.Controls.Add(ZilEkrani)
        ' A form with TopLevel cleared is not shown until Visible is set, even after it has been
        ' added to the panel.
        ZilEkrani.Visible = True
    End Sub

    ''' <summary>
    ''' Undoes the newest program list: Son_Liste holds the number of the last Program_N section,
    ''' which is deleted before the counter is lowered. With Son_Liste = 5, section Program_5 is
    ''' removed and 4 is written back, so later reads of Son_Liste point at Program_4.
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        Dim FixIni As Fixed
        Dim eskisi As Integer
        ' Read first because the single value both names the section to delete and is the base for
        ' the new counter.
        eskisi = iniOkuMuzik("Genel_Ayarlar", "Son_Liste", Fixed.IniValueType.INT)
        ' The Fixed instance is created only for the single iniSil call below, with YeniAc and
        ' iniDosyasiMuzik used as they stand.
        FixIni = New Fixed(YeniAc)
        FixIni.iniSil(iniDosyasiMuzik, "Program_" & eskisi) 'Kodlarımız Ini den Siliniyor..

        ' Written after the delete, so if iniSil throws, this line is skipped and Son_Liste keeps
        ' its old value.
        iniYazMuzik("Genel_Ayarlar", "Son_Liste", eskisi - 1)
        ' ListControl runs while this form is still open, before Close.
        ListControl()
        Me.Close()
        ' The handler continues after Close, so GosterGizle(True, True) and then Ziller run on
        ' FrmMDI in that order once this form has been closed.
        FrmMDI.GosterGizle(True, True)
        FrmMDI.Ziller()
    End Sub
#End Region
End Class
