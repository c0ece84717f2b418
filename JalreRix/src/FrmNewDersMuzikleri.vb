' Lets the user assign music tracks to lesson slots and shows the current assignments, which are
' kept in the shared TempGlobalMuzik object rather than in the form. Three strings address each
' slot: student group (Sabahci or Oglenci), list kind (Giris, Cikis or Ogretmen) and lesson (Ders1
' to Ders15). ParcaListesiDuzenle opens the FrmGenelParcaListesi dialog. It writes the chosen
' track into the matching slot and into the caller's text box, and keeps it in a form-level field.
' On load, MuziklerinTumunuGetir copies the stored Ogretmen and Cikis names into fixed text boxes,
' and then the two combo boxes get their starting selections.
Partial Public Class FrmNewDersMuzikleri
    Inherits System.Windows.Forms.Form

    '**TUMUNE UYGULA KISMI BURADA BASLIYOR
    Dim TumuneUygulanacakMuzik As String
    ''' <summary>
    ''' Runs the pick-and-store round trip for one slot. The three string parameters only steer the
    ''' nested Select Case and must match its literals exactly. TxtBox is touched only at the end,
    ''' and it receives the pick whether or not any slot matched.
    ''' </summary>
    Private Sub ParcaListesiDuzenle(ByVal TxtBox As TextBox, ByVal Ders As String, ByVal ListeTuru As String, ByVal OgrenciTuru As String)

        ' A new dialog is created on every call and released with Dispose below. A form shown with
        ' ShowDialog is not disposed when it closes, so the explicit Dispose is what frees it.
        Dim ParcaListesiFormu As New FrmGenelParcaListesi
        ' The dialog is modal, so the rest of this method waits until the user closes it.
        ParcaListesiFormu.ShowDialog()
        ' SecilenListe is read after ShowDialog returns and before Dispose. The DialogResult is
        ' not looked at, so whatever value the property holds is used however the dialog was
        ' closed.
        Dim Secim As String = ParcaListesiFormu.SecilenListe
        ParcaListesiFormu.Dispose()
        ' The form-level field keeps only the most recent pick. Every call overwrites it, even a
        ' call whose slot strings match no Case below.
        TumuneUygulanacakMuzik = Secim


        ' Three nested lookups pick the target: group, then list kind, then lesson. For example,
        ' OgrenciTuru "Oglenci", ListeTuru "Cikis" and Ders "Ders7" end at
        ' TempGlobalMuzik.Oglenci_.Ders_7.Cikis.MuzikAdi_. A string that matches no Case at any
        ' level, such as "Ders16" or "Aksam", falls through with no assignment and no error.
        Select Case OgrenciTuru
            Case "Sabahci"
                ' Each of the three list kinds holds its own track name per lesson, so Giris,
                ' Cikis and Ogretmen for the same lesson are written independently.
                Select Case ListeTuru
                    Case "Giris"
                        ' Lesson strings map by number onto the Ders_ members, from "Ders1" to
                        ' Ders_1 up to "Ders15" to Ders_15. The same fifteen cases repeat under
                        ' every group and list kind.
                        Select Case Ders
                            Case "Ders1"
                                TempGlobalMuzik.Sabahci_.Ders_1.Giris.MuzikAdi_ = Secim
                            Case "Ders2"
                                TempGlobalMuzik.Sabahci_.Ders_2.Giris.MuzikAdi_ = Secim
                            Case "Ders3"
                                TempGlobalMuzik.Sabahci_.Ders_3.Giris.MuzikAdi_ = Secim
                            Case "Ders4"
                                TempGlobalMuzik.Sabahci_.Ders_4.Giris.MuzikAdi_ = Secim
                            Case "Ders5"
                                TempGlobalMuzik.Sabahci_.Ders_5.Giris.MuzikAdi_ = Secim
                            Case "Ders6"
                                TempGlobalMuzik.Sabahci_.Ders_6.Giris.MuzikAdi_ = Secim
                            Case "Ders7"
                                TempGlobalMuzik.Sabahci_.Ders_7.Giris.MuzikAdi_ = Secim
                            Case "Ders8"
                                TempGlobalMuzik.Sabahci_.Ders_8.Giris.MuzikAdi_ = Secim
                            Case "Ders9"
                                TempGlobalMuzik.Sabahci_.Ders_9.Giris.MuzikAdi_ = Secim
                            Case "Ders10"
                                TempGlobalMuzik.Sabahci_.Ders_10.Giris.MuzikAdi_ = Secim
                            Case "Ders11"
                                TempGlobalMuzik.Sabahci_.Ders_11.Giris.MuzikAdi_ = Secim
                            Case "Ders12"
                                TempGlobalMuzik.Sabahci_.Ders_12.Giris.MuzikAdi_ = Secim
                            Case "Ders13"
                                TempGlobalMuzik.Sabahci_.Ders_13.Giris.MuzikAdi_ = Secim
                            Case "Ders14"
                                TempGlobalMuzik.Sabahci_.Ders_14.Giris.MuzikAdi_ = Secim
                            Case "Ders15"
                                TempGlobalMuzik.Sabahci_.Ders_15.Giris.MuzikAdi_ = Secim
                        End Select
                    ' Same lesson mapping, this time writing the Cikis entry of the Sabahci
                    ' lessons.
                    Case "Cikis"
                        Select Case Ders
                            Case "Ders1"
                                TempGlobalMuzik.Sabahci_.Ders_1.Cikis.MuzikAdi_ = Secim
                            Case "Ders2"
                                TempGlobalMuzik.Sabahci_.Ders_2.Cikis.MuzikAdi_ = Secim
                            Case "Ders3"
                                TempGlobalMuzik.Sabahci_.Ders_3.Cikis.MuzikAdi_ = Secim
                            Case "Ders4"
                                TempGlobalMuzik.Sabahci_.Ders_4.Cikis.MuzikAdi_ = Secim
                            Case "Ders5"
                                TempGlobalMuzik.Sabahci_.Ders_5.Cikis.MuzikAdi_ = Secim
                            Case "Ders6"
                                TempGlobalMuzik.Sabahci_.Ders_6.Cikis.MuzikAdi_ = Secim
                            Case "Ders7"
                                TempGlobalMuzik.Sabahci_.Ders_7.Cikis.MuzikAdi_ = Secim
                            Case "Ders8"
                                TempGlobalMuzik.Sabahci_.Ders_8.Cikis.MuzikAdi_ = Secim
                            Case "Ders9"
                                TempGlobalMuzik.Sabahci_.Ders_9.Cikis.MuzikAdi_ = Secim
                            Case "Ders10"
                                TempGlobalMuzik.Sabahci_.Ders_10.Cikis.MuzikAdi_ = Secim
                            Case "Ders11"
                                TempGlobalMuzik.Sabahci_.Ders_11.Cikis.MuzikAdi_ = Secim
                            Case "Ders12"
                                TempGlobalMuzik.Sabahci_.Ders_12.Cikis.MuzikAdi_ = Secim
                            Case "Ders13"
                                TempGlobalMuzik.Sabahci_.Ders_13.Cikis.MuzikAdi_ = Secim
                            Case "Ders14"
                                TempGlobalMuzik.Sabahci_.Ders_14.Cikis.MuzikAdi_ = Secim
                            Case "Ders15"
                                TempGlobalMuzik.Sabahci_.Ders_15.Cikis.MuzikAdi_ = Secim
                        End Select
                    ' Ogretmen entries of the Sabahci lessons. Only this branch and Cikis are read
                    ' back by MuziklerinTumunuGetir when the form loads.
                    Case "Ogretmen"
                        Select Case Ders
                            Case "Ders1"
                                TempGlobalMuzik.Sabahci_.Ders_1.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders2"
                                TempGlobalMuzik.Sabahci_.Ders_2.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders3"
                                TempGlobalMuzik.Sabahci_.Ders_3.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders4"
                                TempGlobalMuzik.Sabahci_.Ders_4.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders5"
                                TempGlobalMuzik.Sabahci_.Ders_5.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders6"
                                TempGlobalMuzik.Sabahci_.Ders_6.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders7"
                                TempGlobalMuzik.Sabahci_.Ders_7.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders8"
                                TempGlobalMuzik.Sabahci_.Ders_8.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders9"
                                TempGlobalMuzik.Sabahci_.Ders_9.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders10"
                                TempGlobalMuzik.Sabahci_.Ders_10.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders11"
                                TempGlobalMuzik.Sabahci_.Ders_11.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders12"
                                TempGlobalMuzik.Sabahci_.Ders_12.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders13"
                                TempGlobalMuzik.Sabahci_.Ders_13.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders14"
                                TempGlobalMuzik.Sabahci_.Ders_14.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders15"
                                TempGlobalMuzik.Sabahci_.Ders_15.Ogretmen.MuzikAdi_ = Secim
                        End Select
                End Select
            ' The Oglenci branch mirrors the Sabahci one and differs only in writing under
            ' TempGlobalMuzik.Oglenci_. A change to the cases of one branch needs the same change
            ' in the other to keep both groups addressable alike.
            Case "Oglenci"
                Select Case ListeTuru
                    Case "Giris"
                        Select Case Ders
                            Case "Ders1"
                                TempGlobalMuzik.Oglenci_.Ders_1.Giris.MuzikAdi_ = Secim
                            Case "Ders2"
                                TempGlobalMuzik.Oglenci_.Ders_2.Giris.MuzikAdi_ = Secim
                            Case "Ders3"
                                TempGlobalMuzik.Oglenci_.Ders_3.Giris.MuzikAdi_ = Secim
                            Case "Ders4"
                                TempGlobalMuzik.Oglenci_.Ders_4.Giris.MuzikAdi_ = Secim
                            Case "Ders5"
                                TempGlobalMuzik.Oglenci_.Ders_5.Giris.MuzikAdi_ = Secim
                            Case "Ders6"
                                TempGlobalMuzik.Oglenci_.Ders_6.Giris.MuzikAdi_ = Secim
                            Case "Ders7"
                                TempGlobalMuzik.Oglenci_.Ders_7.Giris.MuzikAdi_ = Secim
                            Case "Ders8"
                                TempGlobalMuzik.Oglenci_.Ders_8.Giris.MuzikAdi_ = Secim
                            Case "Ders9"
                                TempGlobalMuzik.Oglenci_.Ders_9.Giris.MuzikAdi_ = Secim
                            Case "Ders10"
                                TempGlobalMuzik.Oglenci_.Ders_10.Giris.MuzikAdi_ = Secim
                            Case "Ders11"
                                TempGlobalMuzik.Oglenci_.Ders_11.Giris.MuzikAdi_ = Secim
                            Case "Ders12"
                                TempGlobalMuzik.Oglenci_.Ders_12.Giris.MuzikAdi_ = Secim
                            Case "Ders13"
                                TempGlobalMuzik.Oglenci_.Ders_13.Giris.MuzikAdi_ = Secim
                            Case "Ders14"
                                TempGlobalMuzik.Oglenci_.Ders_14.Giris.MuzikAdi_ = Secim
                            Case "Ders15"
                                TempGlobalMuzik.Oglenci_.Ders_15.Giris.MuzikAdi_ = Secim
                        End Select
                    ' Cikis entries of the Oglenci lessons, with the same fifteen lesson cases.
                    Case "Cikis"
                        Select Case Ders
                            Case "Ders1"
                                TempGlobalMuzik.Oglenci_.Ders_1.Cikis.MuzikAdi_ = Secim
                            Case "Ders2"
                                TempGlobalMuzik.Oglenci_.Ders_2.Cikis.MuzikAdi_ = Secim
                            Case "Ders3"
                                TempGlobalMuzik.Oglenci_.Ders_3.Cikis.MuzikAdi_ = Secim
                            Case "Ders4"
                                TempGlobalMuzik.Oglenci_.Ders_4.Cikis.MuzikAdi_ = Secim
                            Case "Ders5"
                                TempGlobalMuzik.Oglenci_.Ders_5.Cikis.MuzikAdi_ = Secim
                            Case "Ders6"
                                TempGlobalMuzik.Oglenci_.Ders_6.Cikis.MuzikAdi_ = Secim
                            Case "Ders7"
                                TempGlobalMuzik.Oglenci_.Ders_7.Cikis.MuzikAdi_ = Secim
                            Case "Ders8"
                                TempGlobalMuzik.Oglenci_.Ders_8.Cikis.MuzikAdi_ = Secim
                            Case "Ders9"
                                TempGlobalMuzik.Oglenci_.Ders_9.Cikis.MuzikAdi_ = Secim
                            Case "Ders10"
                                TempGlobalMuzik.Oglenci_.Ders_10.Cikis.MuzikAdi_ = Secim
                            Case "Ders11"
                                TempGlobalMuzik.Oglenci_.Ders_11.Cikis.MuzikAdi_ = Secim
                            Case "Ders12"
                                TempGlobalMuzik.Oglenci_.Ders_12.Cikis.MuzikAdi_ = Secim
                            Case "Ders13"
                                TempGlobalMuzik.Oglenci_.Ders_13.Cikis.MuzikAdi_ = Secim
                            Case "Ders14"
                                TempGlobalMuzik.Oglenci_.Ders_14.Cikis.MuzikAdi_ = Secim
                            Case "Ders15"
                                TempGlobalMuzik.Oglenci_.Ders_15.Cikis.MuzikAdi_ = Secim
                        End Select
                    ' Ogretmen entries of the Oglenci lessons, the last of the six group and
                    ' list-kind combinations.
                    Case "Ogretmen"
                        Select Case Ders
                            Case "Ders1"
                                TempGlobalMuzik.Oglenci_.Ders_1.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders2"
                                TempGlobalMuzik.Oglenci_.Ders_2.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders3"
                                TempGlobalMuzik.Oglenci_.Ders_3.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders4"
                                TempGlobalMuzik.Oglenci_.Ders_4.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders5"
                                TempGlobalMuzik.Oglenci_.Ders_5.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders6"
                                TempGlobalMuzik.Oglenci_.Ders_6.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders7"
                                TempGlobalMuzik.Oglenci_.Ders_7.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders8"
                                TempGlobalMuzik.Oglenci_.Ders_8.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders9"
                                TempGlobalMuzik.Oglenci_.Ders_9.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders10"
                                TempGlobalMuzik.Oglenci_.Ders_10.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders11"
                                TempGlobalMuzik.Oglenci_.Ders_11.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders12"
                                TempGlobalMuzik.Oglenci_.Ders_12.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders13"
                                TempGlobalMuzik.Oglenci_.Ders_13.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders14"
                                TempGlobalMuzik.Oglenci_.Ders_14.Ogretmen.MuzikAdi_ = Secim
                            Case "Ders15"
                                TempGlobalMuzik.Oglenci_.Ders_15.Ogretmen.MuzikAdi_ = Secim
                        End Select
                End Select
        End Select

        ' Clearing first means the next assignment always changes the text. The box therefore
        ' raises TextChanged even when Secim equals what it already showed, which assigning the
        ' same value directly would not do.
        TxtBox.Text = ""
        ' The box shows Secim even when no slot was written. If Secim is Nothing, the box ends up
        ' empty.
        TxtBox.Text = Secim
    End Sub


    ''' <summary>
    ''' Wired to the form's Load event through the Handles clause, so its name has no bearing on
    ''' when it runs.
    ''' </summary>
    Private Sub FrmMelodiler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The boxes are filled before any user action, so the form opens showing the slots as they
        ' currently stand in the shared TempGlobalMuzik object.
        MuziklerinTumunuGetir()
        ' Setting SelectedIndex to 4 and then 9 needs the combo boxes to already hold at least 5
        ' and 10 items respectively, or the assignment throws ArgumentOutOfRangeException. Each
        ' assignment also raises SelectedIndexChanged for any handler bound to these fields.
        CmbDersSaatiSes.SelectedIndex = 4
        CmbTenefusSes.SelectedIndex = 9

    End Sub
    ''' <summary>
    ''' Declared WithEvents so that handlers in the class can bind to these combo boxes' events with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents CmbTenefusSes As System.Windows.Forms.ComboBox
    Friend WithEvents CmbDersSaatiSes As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Shows the stored track of every lesson slot in its box, using the same box-to-slot pairs
    ''' as the ParcaListesiDuzenle calls, read from TempGlobalMuzik.
    ''' </summary>
    Private Sub MuziklerinTumunuGetir()
        ' Only Ogretmen and Cikis entries are copied here; Giris entries are not read. For
        ' Sabahci, lesson k shows its Ogretmen track in TextBox(3k-1). For example, lesson 4 goes
        ' to TextBox11 and lesson 15 to TextBox44. A name that is Nothing shows as an empty box.
        TextBox2.Text = TempGlobalMuzik.Sabahci_.Ders_1.Ogretmen.MuzikAdi_
        TextBox5.Text = TempGlobalMuzik.Sabahci_.Ders_2.Ogretmen.MuzikAdi_
        TextBox8.Text = TempGlobalMuzik.Sabahci_.Ders_3.Ogretmen.MuzikAdi_
        TextBox11.Text = TempGlobalMuzik.Sabahci_.Ders_4.Ogretmen.MuzikAdi_
        TextBox14.Text = TempGlobalMuzik.Sabahci_.Ders_5.Ogretmen.MuzikAdi_
        TextBox17.Text = TempGlobalMuzik.Sabahci_.Ders_6.Ogretmen.MuzikAdi_
        TextBox20.Text = TempGlobalMuzik.Sabahci_.Ders_7.Ogretmen.MuzikAdi_
        TextBox23.Text = TempGlobalMuzik.Sabahci_.Ders_8.Ogretmen.MuzikAdi_
        TextBox26.Text = TempGlobalMuzik.Sabahci_.Ders_9.Ogretmen.MuzikAdi_
        TextBox29.Text = TempGlobalMuzik.Sabahci_.Ders_10.Ogretmen.MuzikAdi_
        TextBox32.Text = TempGlobalMuzik.Sabahci_.Ders_11.Ogretmen.MuzikAdi_
        TextBox35.Text = TempGlobalMuzik.Sabahci_.Ders_12.Ogretmen.MuzikAdi_
        TextBox38.Text = TempGlobalMuzik.Sabahci_.Ders_13.Ogretmen.MuzikAdi_
        TextBox41.Text = TempGlobalMuzik.Sabahci_.Ders_14.Ogretmen.MuzikAdi_
        TextBox44.Text = TempGlobalMuzik.Sabahci_.Ders_15.Ogretmen.MuzikAdi_
        ' Sabahci Cikis boxes sit one number above each Ogretmen box, as TextBox(3k). Lesson 1
        ' goes to TextBox3, lesson 4 to TextBox12 and lesson 15 to TextBox45.
        TextBox3.Text = TempGlobalMuzik.Sabahci_.Ders_1.Cikis.MuzikAdi_
        TextBox6.Text = TempGlobalMuzik.Sabahci_.Ders_2.Cikis.MuzikAdi_
        TextBox9.Text = TempGlobalMuzik.Sabahci_.Ders_3.Cikis.MuzikAdi_
        TextBox12.Text = TempGlobalMuzik.Sabahci_.Ders_4.Cikis.MuzikAdi_
        TextBox15.Text = TempGlobalMuzik.Sabahci_.Ders_5.Cikis.MuzikAdi_
        TextBox18.Text = TempGlobalMuzik.Sabahci_.Ders_6.Cikis.MuzikAdi_
        TextBox21.Text = TempGlobalMuzik.Sabahci_.Ders_7.Cikis.MuzikAdi_
        TextBox24.Text = TempGlobalMuzik.Sabahci_.Ders_8.Cikis.MuzikAdi_
        TextBox27.Text = TempGlobalMuzik.Sabahci_.Ders_9.Cikis.MuzikAdi_
        TextBox30.Text = TempGlobalMuzik.Sabahci_.Ders_10.Cikis.MuzikAdi_
        TextBox33.Text = TempGlobalMuzik.Sabahci_.Ders_11.Cikis.MuzikAdi_
        TextBox36.Text = TempGlobalMuzik.Sabahci_.Ders_12.Cikis.MuzikAdi_
        TextBox39.Text = TempGlobalMuzik.Sabahci_.Ders_13.Cikis.MuzikAdi_
        TextBox42.Text = TempGlobalMuzik.Sabahci_.Ders_14.Cikis.MuzikAdi_
        TextBox45.Text = TempGlobalMuzik.Sabahci_.Ders_15.Cikis.MuzikAdi_
        ' Oglenci numbering does not follow the Sabahci pattern. Lesson 1 uses TextBox143, and
        ' lessons 2 to 15 count down as TextBox(120-k), so lesson 2 is TextBox118 and lesson 15 is
        ' TextBox105. Any change to the box layout has to be matched here entry by entry.
        TextBox143.Text = TempGlobalMuzik.Oglenci_.Ders_1.Ogretmen.MuzikAdi_
        TextBox118.Text = TempGlobalMuzik.Oglenci_.Ders_2.Ogretmen.MuzikAdi_
        TextBox117.Text = TempGlobalMuzik.Oglenci_.Ders_3.Ogretmen.MuzikAdi_
        TextBox116.Text = TempGlobalMuzik.Oglenci_.Ders_4.Ogretmen.MuzikAdi_
        TextBox115.Text = TempGlobalMuzik.Oglenci_.Ders_5.Ogretmen.MuzikAdi_
        TextBox114.Text = TempGlobalMuzik.Oglenci_.Ders_6.Ogretmen.MuzikAdi_
        TextBox113.Text = TempGlobalMuzik.Oglenci_.Ders_7.Ogretmen.MuzikAdi_
        TextBox112.Text = TempGlobalMuzik.Oglenci_.Ders_8.Ogretmen.MuzikAdi_
        TextBox111.Text = TempGlobalMuzik.Oglenci_.Ders_9.Ogretmen.MuzikAdi_
        TextBox110.Text = TempGlobalMuzik.Oglenci_.Ders_10.Ogretmen.MuzikAdi_
        TextBox109.Text = TempGlobalMuzik.Oglenci_.Ders_11.Ogretmen.MuzikAdi_
        TextBox108.Text = TempGlobalMuzik.Oglenci_.Ders_12.Ogretmen.MuzikAdi_
        TextBox107.Text = TempGlobalMuzik.Oglenci_.Ders_13.Ogretmen.MuzikAdi_
        TextBox106.Text = TempGlobalMuzik.Oglenci_.Ders_14.Ogretmen.MuzikAdi_
        TextBox105.Text = TempGlobalMuzik.Oglenci_.Ders_15.Ogretmen.MuzikAdi_
        ' Oglenci Cikis boxes also start off-pattern, at TextBox119 for lesson 1. Lessons 2 to 15
        ' then use TextBox(97-k), so lesson 2 is TextBox95 and lesson 15 is TextBox82.
        TextBox119.Text = TempGlobalMuzik.Oglenci_.Ders_1.Cikis.MuzikAdi_
        TextBox95.Text = TempGlobalMuzik.Oglenci_.Ders_2.Cikis.MuzikAdi_
        TextBox94.Text = TempGlobalMuzik.Oglenci_.Ders_3.Cikis.MuzikAdi_
        TextBox93.Text = TempGlobalMuzik.Oglenci_.Ders_4.Cikis.MuzikAdi_
        TextBox92.Text = TempGlobalMuzik.Oglenci_.Ders_5.Cikis.MuzikAdi_
        TextBox91.Text = TempGlobalMuzik.Oglenci_.Ders_6.Cikis.MuzikAdi_
        TextBox90.Text = TempGlobalMuzik.Oglenci_.Ders_7.Cikis.MuzikAdi_
        TextBox89.Text = TempGlobalMuzik.Oglenci_.Ders_8.Cikis.MuzikAdi_
        TextBox88.Text = TempGlobalMuzik.Oglenci_.Ders_9.Cikis.MuzikAdi_
        TextBox87.Text = TempGlobalMuzik.Oglenci_.Ders_10.Cikis.MuzikAdi_
        TextBox86.Text = TempGlobalMuzik.Oglenci_.Ders_11.Cikis.MuzikAdi_
        TextBox85.Text = TempGlobalMuzik.Oglenci_.Ders_12.Cikis.MuzikAdi_
        TextBox84.Text = TempGlobalMuzik.Oglenci_.Ders_13.Cikis.MuzikAdi_
        TextBox83.Text = TempGlobalMuzik.Oglenci_.Ders_14.Cikis.MuzikAdi_
        TextBox82.Text = TempGlobalMuzik.Oglenci_.Ders_15.Cikis.MuzikAdi_
    End Sub
End Class
