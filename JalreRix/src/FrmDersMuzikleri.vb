' Lets the user view and change the track name stored for every lesson slot in the shared
' globalMuzik object. That object is split into Sabahci_ and Oglenci_ groups, each with Ders_1 to
' Ders_15, and each lesson has Giris, Cikis and Ogretmen entries. On load, MuziklerinTumunuGetir
' copies stored names into the form's text boxes, and only then is KontroleBasla raised.
' ParcaListesiDuzenle opens FrmGenelParcaListesi modally and writes the picked name into the one
' globalMuzik entry named by its three string arguments. It also puts that name in the given box
' and keeps it in TumuneUygulanacakMuzik. Since globalMuzik is shared, any code reading it sees a
' change as soon as it is written.
Imports System.Data.OleDb
Imports System.Xml.Serialization
Imports JalreRix.modRennoniaStandartlar
Partial Public Class FrmDersMuzikleri
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the name picked most recently through ParcaListesiDuzenle, whichever slot it went to;
    ''' it is overwritten on every pick, including picks whose strings match no slot.
    ''' </summary>
    Dim TumuneUygulanacakMuzik As String
    'FLAG ISLEMLERI ICIN 
    Dim KontroleBasla As Boolean

    ''' <summary>
    ''' Writes into a slot chosen by three exact string matches: OgrenciTuru picks the group,
    ''' ListeTuru picks the entry and Ders picks the lesson. For example, ("Oglenci", "Cikis",
    ''' "Ders4") sets globalMuzik.Oglenci_.Ders_4.Cikis.MuzikAdi_. If any string matches none of its
    ''' cases, no slot changes, but TxtBox and TumuneUygulanacakMuzik still get the new name.
    ''' </summary>
    Private Sub ParcaListesiDuzenle(ByVal TxtBox As System.Windows.Forms.TextBox, ByVal Ders As String, ByVal ListeTuru As String, ByVal OgrenciTuru As String)
        ' A new picker form is built on each call, so no selection carries over from an earlier
        ' pick.
        Dim muzikListesi As New FrmGenelParcaListesi()

        ' ShowDialog blocks until the picker closes, so SecilenListe is only read after the user
        ' has finished choosing.
        muzikListesi.ShowDialog()
        ' Whatever SecilenListe holds when the dialog closes is used; the dialog result is not
        ' checked, so closing without a choice still writes that value to the slot and the box.
        Dim muzikAdi As String = muzikListesi.SecilenListe
        ' The name is read into a local before Dispose, so nothing below touches the disposed
        ' picker.
        muzikListesi.Dispose()
        ' Set before the slot is resolved, so it changes even when no slot matches.
        TumuneUygulanacakMuzik = muzikAdi
        ' Only "Sabahci" and "Oglenci" are handled; any other group string skips all writes below.
        If OgrenciTuru = "Sabahci" Then
            ' Entry values "Giris", "Cikis" and "Ogretmen" each lead to their own Select; the
            ' lesson mapping is the same in all six blocks.
            If ListeTuru = "Giris" Then
                ' "Ders1" to "Ders15" map one-to-one onto Ders_1 to Ders_15. Any other lesson
                ' string, such as "Ders16" or "Ders01", matches no Case and nothing is written.
                Select Case Ders
                    Case "Ders1"
                        globalMuzik.Sabahci_.Ders_1.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders2"
                        globalMuzik.Sabahci_.Ders_2.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders3"
                        globalMuzik.Sabahci_.Ders_3.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders4"
                        globalMuzik.Sabahci_.Ders_4.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders5"
                        globalMuzik.Sabahci_.Ders_5.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders6"
                        globalMuzik.Sabahci_.Ders_6.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders7"
                        globalMuzik.Sabahci_.Ders_7.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders8"
                        globalMuzik.Sabahci_.Ders_8.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders9"
                        globalMuzik.Sabahci_.Ders_9.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders10"
                        globalMuzik.Sabahci_.Ders_10.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders11"
                        globalMuzik.Sabahci_.Ders_11.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders12"
                        globalMuzik.Sabahci_.Ders_12.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders13"
                        globalMuzik.Sabahci_.Ders_13.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders14"
                        globalMuzik.Sabahci_.Ders_14.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders15"
                        globalMuzik.Sabahci_.Ders_15.Giris.MuzikAdi_ = muzikAdi
                End Select
            ElseIf ListeTuru = "Cikis" Then
                ' Same lesson mapping as the Giris block, writing the Cikis entry of the Sabahci_
                ' group.
                Select Case Ders
                    Case "Ders1"
                        globalMuzik.Sabahci_.Ders_1.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders2"
                        globalMuzik.Sabahci_.Ders_2.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders3"
                        globalMuzik.Sabahci_.Ders_3.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders4"
                        globalMuzik.Sabahci_.Ders_4.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders5"
                        globalMuzik.Sabahci_.Ders_5.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders6"
                        globalMuzik.Sabahci_.Ders_6.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders7"
                        globalMuzik.Sabahci_.Ders_7.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders8"
                        globalMuzik.Sabahci_.Ders_8.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders9"
                        globalMuzik.Sabahci_.Ders_9.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders10"
                        globalMuzik.Sabahci_.Ders_10.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders11"
                        globalMuzik.Sabahci_.Ders_11.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders12"
                        globalMuzik.Sabahci_.Ders_12.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders13"
                        globalMuzik.Sabahci_.Ders_13.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders14"
                        globalMuzik.Sabahci_.Ders_14.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders15"
                        globalMuzik.Sabahci_.Ders_15.Cikis.MuzikAdi_ = muzikAdi
                End Select
            ElseIf ListeTuru = "Ogretmen" Then
                ' Same lesson mapping, writing the Ogretmen entry of the Sabahci_ group.
                Select Case Ders
                    Case "Ders1"
                        globalMuzik.Sabahci_.Ders_1.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders2"
                        globalMuzik.Sabahci_.Ders_2.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders3"
                        globalMuzik.Sabahci_.Ders_3.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders4"
                        globalMuzik.Sabahci_.Ders_4.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders5"
                        globalMuzik.Sabahci_.Ders_5.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders6"
                        globalMuzik.Sabahci_.Ders_6.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders7"
                        globalMuzik.Sabahci_.Ders_7.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders8"
                        globalMuzik.Sabahci_.Ders_8.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders9"
                        globalMuzik.Sabahci_.Ders_9.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders10"
                        globalMuzik.Sabahci_.Ders_10.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders11"
                        globalMuzik.Sabahci_.Ders_11.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders12"
                        globalMuzik.Sabahci_.Ders_12.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders13"
                        globalMuzik.Sabahci_.Ders_13.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders14"
                        globalMuzik.Sabahci_.Ders_14.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders15"
                        globalMuzik.Sabahci_.Ders_15.Ogretmen.MuzikAdi_ = muzikAdi

                End Select
            End If
        ElseIf OgrenciTuru = "Oglenci" Then
            ' Oglenci_ Giris values are written here, but MuziklerinTumunuGetir fills no box from
            ' Giris entries, so they only show in a box through this method's TxtBox.
            If ListeTuru = "Giris" Then
                Select Case Ders
                    Case "Ders1"
                        globalMuzik.Oglenci_.Ders_1.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders2"
                        globalMuzik.Oglenci_.Ders_2.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders3"
                        globalMuzik.Oglenci_.Ders_3.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders4"
                        globalMuzik.Oglenci_.Ders_4.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders5"
                        globalMuzik.Oglenci_.Ders_5.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders6"
                        globalMuzik.Oglenci_.Ders_6.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders7"
                        globalMuzik.Oglenci_.Ders_7.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders8"
                        globalMuzik.Oglenci_.Ders_8.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders9"
                        globalMuzik.Oglenci_.Ders_9.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders10"
                        globalMuzik.Oglenci_.Ders_10.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders11"
                        globalMuzik.Oglenci_.Ders_11.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders12"
                        globalMuzik.Oglenci_.Ders_12.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders13"
                        globalMuzik.Oglenci_.Ders_13.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders14"
                        globalMuzik.Oglenci_.Ders_14.Giris.MuzikAdi_ = muzikAdi
                    Case "Ders15"
                        globalMuzik.Oglenci_.Ders_15.Giris.MuzikAdi_ = muzikAdi
                End Select
            ElseIf ListeTuru = "Cikis" Then
                ' Same lesson mapping, writing the Cikis entry of the Oglenci_ group.
                Select Case Ders
                    Case "Ders1"
                        globalMuzik.Oglenci_.Ders_1.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders2"
                        globalMuzik.Oglenci_.Ders_2.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders3"
                        globalMuzik.Oglenci_.Ders_3.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders4"
                        globalMuzik.Oglenci_.Ders_4.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders5"
                        globalMuzik.Oglenci_.Ders_5.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders6"
                        globalMuzik.Oglenci_.Ders_6.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders7"
                        globalMuzik.Oglenci_.Ders_7.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders8"
                        globalMuzik.Oglenci_.Ders_8.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders9"
                        globalMuzik.Oglenci_.Ders_9.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders10"
                        globalMuzik.Oglenci_.Ders_10.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders11"
                        globalMuzik.Oglenci_.Ders_11.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders12"
                        globalMuzik.Oglenci_.Ders_12.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders13"
                        globalMuzik.Oglenci_.Ders_13.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders14"
                        globalMuzik.Oglenci_.Ders_14.Cikis.MuzikAdi_ = muzikAdi
                    Case "Ders15"
                        globalMuzik.Oglenci_.Ders_15.Cikis.MuzikAdi_ = muzikAdi
                End Select
            ElseIf ListeTuru = "Ogretmen" Then
                ' Same lesson mapping, writing the Ogretmen entry of the Oglenci_ group.
                Select Case Ders
                    Case "Ders1"
                        globalMuzik.Oglenci_.Ders_1.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders2"
                        globalMuzik.Oglenci_.Ders_2.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders3"
                        globalMuzik.Oglenci_.Ders_3.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders4"
                        globalMuzik.Oglenci_.Ders_4.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders5"
                        globalMuzik.Oglenci_.Ders_5.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders6"
                        globalMuzik.Oglenci_.Ders_6.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders7"
                        globalMuzik.Oglenci_.Ders_7.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders8"
                        globalMuzik.Oglenci_.Ders_8.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders9"
                        globalMuzik.Oglenci_.Ders_9.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders10"
                        globalMuzik.Oglenci_.Ders_10.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders11"
                        globalMuzik.Oglenci_.Ders_11.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders12"
                        globalMuzik.Oglenci_.Ders_12.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders13"
                        globalMuzik.Oglenci_.Ders_13.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders14"
                        globalMuzik.Oglenci_.Ders_14.Ogretmen.MuzikAdi_ = muzikAdi
                    Case "Ders15"
                        globalMuzik.Oglenci_.Ders_15.Ogretmen.MuzikAdi_ = muzikAdi

                End Select
            End If
        End If
        ' Clearing first changes the text even when the new name equals the current one, so the
        ' box's TextChanged event still fires for a repeated pick.
        TxtBox.Text = ""
        ' The box shows the picked name even when the strings matched no slot, so in that case the
        ' box and globalMuzik no longer agree.
        TxtBox.Text = muzikAdi
    End Sub

    ''' <summary>
    ''' Fills the boxes first and sets the flag after. While the boxes are being filled during load,
    ''' KontroleBasla is still False.
    ''' </summary>
    Private Sub FrmMelodiler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before KontroleBasla is set, so any TextChanged raised by this bulk fill happens
        ' while the flag is False.
        MuziklerinTumunuGetir()
        ' From here on KontroleBasla stays True for the life of the form, because nothing in this
        ' class sets it back.
        KontroleBasla = True
    End Sub

    ''' <summary>
    ''' Shows the stored track of every lesson slot in its box, using the same box-to-slot pairs
    ''' as the ParcaListesiDuzenle calls, read from globalMuzik.
    ''' </summary>
    Private Sub MuziklerinTumunuGetir()
        ' Sabahci_ Ogretmen names go to boxes numbered in steps of three, from TextBox2 for Ders_1
        ' up to TextBox44 for Ders_15.
        TextBox2.Text = globalMuzik.Sabahci_.Ders_1.Ogretmen.MuzikAdi_
        TextBox5.Text = globalMuzik.Sabahci_.Ders_2.Ogretmen.MuzikAdi_
        TextBox8.Text = globalMuzik.Sabahci_.Ders_3.Ogretmen.MuzikAdi_
        TextBox11.Text = globalMuzik.Sabahci_.Ders_4.Ogretmen.MuzikAdi_
        TextBox14.Text = globalMuzik.Sabahci_.Ders_5.Ogretmen.MuzikAdi_
        TextBox17.Text = globalMuzik.Sabahci_.Ders_6.Ogretmen.MuzikAdi_
        TextBox20.Text = globalMuzik.Sabahci_.Ders_7.Ogretmen.MuzikAdi_
        TextBox23.Text = globalMuzik.Sabahci_.Ders_8.Ogretmen.MuzikAdi_
        TextBox26.Text = globalMuzik.Sabahci_.Ders_9.Ogretmen.MuzikAdi_
        TextBox29.Text = globalMuzik.Sabahci_.Ders_10.Ogretmen.MuzikAdi_
        TextBox32.Text = globalMuzik.Sabahci_.Ders_11.Ogretmen.MuzikAdi_
        TextBox35.Text = globalMuzik.Sabahci_.Ders_12.Ogretmen.MuzikAdi_
        TextBox38.Text = globalMuzik.Sabahci_.Ders_13.Ogretmen.MuzikAdi_
        TextBox41.Text = globalMuzik.Sabahci_.Ders_14.Ogretmen.MuzikAdi_
        TextBox44.Text = globalMuzik.Sabahci_.Ders_15.Ogretmen.MuzikAdi_
        ' Sabahci_ Cikis names use the boxes one number above the Ogretmen ones: TextBox3 for
        ' Ders_1 up to TextBox45 for Ders_15.
        TextBox3.Text = globalMuzik.Sabahci_.Ders_1.Cikis.MuzikAdi_
        TextBox6.Text = globalMuzik.Sabahci_.Ders_2.Cikis.MuzikAdi_
        TextBox9.Text = globalMuzik.Sabahci_.Ders_3.Cikis.MuzikAdi_
        TextBox12.Text = globalMuzik.Sabahci_.Ders_4.Cikis.MuzikAdi_
        TextBox15.Text = globalMuzik.Sabahci_.Ders_5.Cikis.MuzikAdi_
        TextBox18.Text = globalMuzik.Sabahci_.Ders_6.Cikis.MuzikAdi_
        TextBox21.Text = globalMuzik.Sabahci_.Ders_7.Cikis.MuzikAdi_
        TextBox24.Text = globalMuzik.Sabahci_.Ders_8.Cikis.MuzikAdi_
        TextBox27.Text = globalMuzik.Sabahci_.Ders_9.Cikis.MuzikAdi_
        TextBox30.Text = globalMuzik.Sabahci_.Ders_10.Cikis.MuzikAdi_
        TextBox33.Text = globalMuzik.Sabahci_.Ders_11.Cikis.MuzikAdi_
        TextBox36.Text = globalMuzik.Sabahci_.Ders_12.Cikis.MuzikAdi_
        TextBox39.Text = globalMuzik.Sabahci_.Ders_13.Cikis.MuzikAdi_
        TextBox42.Text = globalMuzik.Sabahci_.Ders_14.Cikis.MuzikAdi_
        TextBox45.Text = globalMuzik.Sabahci_.Ders_15.Cikis.MuzikAdi_
        ' Oglenci_ Ogretmen names start at TextBox143 for Ders_1. From Ders_2 they use descending
        ' numbers, TextBox118 down to TextBox105, so box numbers do not follow lesson order here.
        TextBox143.Text = globalMuzik.Oglenci_.Ders_1.Ogretmen.MuzikAdi_
        TextBox118.Text = globalMuzik.Oglenci_.Ders_2.Ogretmen.MuzikAdi_
        TextBox117.Text = globalMuzik.Oglenci_.Ders_3.Ogretmen.MuzikAdi_
        TextBox116.Text = globalMuzik.Oglenci_.Ders_4.Ogretmen.MuzikAdi_
        TextBox115.Text = globalMuzik.Oglenci_.Ders_5.Ogretmen.MuzikAdi_
        TextBox114.Text = globalMuzik.Oglenci_.Ders_6.Ogretmen.MuzikAdi_
        TextBox113.Text = globalMuzik.Oglenci_.Ders_7.Ogretmen.MuzikAdi_
        TextBox112.Text = globalMuzik.Oglenci_.Ders_8.Ogretmen.MuzikAdi_
        TextBox111.Text = globalMuzik.Oglenci_.Ders_9.Ogretmen.MuzikAdi_
        TextBox110.Text = globalMuzik.Oglenci_.Ders_10.Ogretmen.MuzikAdi_
        TextBox109.Text = globalMuzik.Oglenci_.Ders_11.Ogretmen.MuzikAdi_
        TextBox108.Text = globalMuzik.Oglenci_.Ders_12.Ogretmen.MuzikAdi_
        TextBox107.Text = globalMuzik.Oglenci_.Ders_13.Ogretmen.MuzikAdi_
        TextBox106.Text = globalMuzik.Oglenci_.Ders_14.Ogretmen.MuzikAdi_
        TextBox105.Text = globalMuzik.Oglenci_.Ders_15.Ogretmen.MuzikAdi_
        ' Oglenci_ Cikis names start at TextBox119 for Ders_1, then run downward from TextBox95
        ' for Ders_2 to TextBox82 for Ders_15.
        TextBox119.Text = globalMuzik.Oglenci_.Ders_1.Cikis.MuzikAdi_
        TextBox95.Text = globalMuzik.Oglenci_.Ders_2.Cikis.MuzikAdi_
        TextBox94.Text = globalMuzik.Oglenci_.Ders_3.Cikis.MuzikAdi_
        TextBox93.Text = globalMuzik.Oglenci_.Ders_4.Cikis.MuzikAdi_
        TextBox92.Text = globalMuzik.Oglenci_.Ders_5.Cikis.MuzikAdi_
        TextBox91.Text = globalMuzik.Oglenci_.Ders_6.Cikis.MuzikAdi_
        TextBox90.Text = globalMuzik.Oglenci_.Ders_7.Cikis.MuzikAdi_
        TextBox89.Text = globalMuzik.Oglenci_.Ders_8.Cikis.MuzikAdi_
        TextBox88.Text = globalMuzik.Oglenci_.Ders_9.Cikis.MuzikAdi_
        TextBox87.Text = globalMuzik.Oglenci_.Ders_10.Cikis.MuzikAdi_
        TextBox86.Text = globalMuzik.Oglenci_.Ders_11.Cikis.MuzikAdi_
        TextBox85.Text = globalMuzik.Oglenci_.Ders_12.Cikis.MuzikAdi_
        TextBox84.Text = globalMuzik.Oglenci_.Ders_13.Cikis.MuzikAdi_
        TextBox83.Text = globalMuzik.Oglenci_.Ders_14.Cikis.MuzikAdi_
        ' Only Ogretmen and Cikis entries are copied, 60 boxes in all; the Giris entries of both
        ' groups are not shown by this method.
        TextBox82.Text = globalMuzik.Oglenci_.Ders_15.Cikis.MuzikAdi_
    End Sub
End Class
