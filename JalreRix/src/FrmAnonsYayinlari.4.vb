' Event handlers for part of the FrmAnonsYayinlari form. They switch between the PnlSabahAnons and
' PnlOglenAnons panels, replace the content of FrmMDI.PnlIcerik with other forms, and let the user
' pick or clear Anons_ values in the shared globalMuzik structure for Ders_1 through Ders_15 of
' the Sabahci_ and Oglenci_ groups. Each row button passes its text box, lesson, slot and group
' name to ZilSec. The Ders_1 buttons then read ZilAdi and, while the matching check box is ticked,
' copy it into the other fourteen rows' text boxes and all fifteen Cikis slots, while that check
' box keeps the fourteen row buttons disabled. The clear buttons blank a column of fifteen text
' boxes and the matching fifteen Anons_ slots together, so the screen and globalMuzik stay in
' step.
Imports System.Windows.Forms
Imports System.Drawing.Point
Imports Microsoft.DirectX.AudioVideoPlayback
Partial Public Class FrmAnonsYayinlari
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ticking CheckBox75 disables the Sabahci_ Cikis row buttons for Ders_2 to Ders_15. Button(63
    ''' − k) serves Ders_k, so Button61 is Ders_2 and Button58 is Ders_5. Button62 stays the one
    ''' picker for that column, and unticking re-enables all fourteen. The toggle copies nothing by
    ''' itself: the rows keep their current values until Button62 is clicked again while the box is
    ''' ticked.
    ''' </summary>
    Private Sub CheckBox75_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox75.CheckedChanged
        If CheckBox75.Checked Then
            Button61.Enabled = False
            Button60.Enabled = False
            Button59.Enabled = False
            Button58.Enabled = False
            Button57.Enabled = False
            Button56.Enabled = False
            Button55.Enabled = False
            Button54.Enabled = False
            Button53.Enabled = False
            Button52.Enabled = False
            Button51.Enabled = False
            Button50.Enabled = False
            Button49.Enabled = False
            Button48.Enabled = False
        ElseIf Not CheckBox75.Checked Then
            ' The ElseIf condition is true in every case the If misses, so this branch acts as a
            ' plain Else. It re-enables all fourteen buttons regardless of what state they had
            ' before.
            Button61.Enabled = True
            Button60.Enabled = True
            Button59.Enabled = True
            Button58.Enabled = True
            Button57.Enabled = True
            Button56.Enabled = True
            Button55.Enabled = True
            Button54.Enabled = True
            Button53.Enabled = True
            Button52.Enabled = True
            Button51.Enabled = True
            Button50.Enabled = True
            Button49.Enabled = True
            Button48.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Uses the same enable/disable toggle as CheckBox75, applied to Button130 through Button143
    ''' while the box is ticked.
    ''' </summary>
    Private Sub CheckBox78_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox78.CheckedChanged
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
    ''' Uses the same toggle, here for Button106 through Button119.
    ''' </summary>
    Private Sub CheckBox77_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox77.CheckedChanged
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
    ''' Counterpart of CheckBox75 for the Oglenci_ Cikis column. It disables Button76 down to
    ''' Button63, where Button(78 − k) serves Ders_k (for example Button74 is Ders_4), so Button77
    ''' alone picks the Ders_1 value and its handler fans the choice out.
    ''' </summary>
    Private Sub CheckBox76_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox76.CheckedChanged
        If CheckBox76.Checked Then
            Button76.Enabled = False
            Button75.Enabled = False
            Button74.Enabled = False
            Button73.Enabled = False
            Button72.Enabled = False
            Button71.Enabled = False
            Button70.Enabled = False
            Button69.Enabled = False
            Button68.Enabled = False
            Button67.Enabled = False
            Button66.Enabled = False
            Button65.Enabled = False
            Button64.Enabled = False
            Button63.Enabled = False
        ElseIf Not CheckBox76.Checked Then
            Button76.Enabled = True
            Button75.Enabled = True
            Button74.Enabled = True
            Button73.Enabled = True
            Button72.Enabled = True
            Button71.Enabled = True
            Button70.Enabled = True
            Button69.Enabled = True
            Button68.Enabled = True
            Button67.Enabled = True
            Button66.Enabled = True
            Button65.Enabled = True
            Button64.Enabled = True
            Button63.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles the form's own Load event despite the handler's name, so AnonslariGetir completes
    ''' before the form is first shown and before any click handler here can run.
    ''' </summary>
    Private Sub FrmZiller_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AnonslariGetir()
    End Sub

    ''' <summary>
    ''' Moves forward inside this form by hiding PnlSabahAnons and showing PnlOglenAnons. After
    ''' either this click or Button46's click, exactly one of the two panels is visible.
    ''' </summary>
    Private Sub BtnIleri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnIleri.Click
        PnlSabahAnons.Visible = False
        PnlOglenAnons.Visible = True
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        PnlSabahAnons.Visible = True
        PnlOglenAnons.Visible = False
    End Sub

    ''' <summary>
    ''' Replaces what FrmMDI.PnlIcerik shows with a newly created FrmDersZilleri, never reusing an
    ''' earlier instance.
    ''' </summary>
    Private Sub BtnGeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGeri.Click
        Dim frm As New FrmDersZilleri
        ' Fill docking sizes the embedded form to the panel and keeps it matched when the panel is
        ' resized.
        frm.Dock = DockStyle.Fill
        ' TopLevel must be False before the form enters another control's Controls collection,
        ' because Windows Forms raises an ArgumentException when a top-level form is added as a
        ' child.
        frm.TopLevel = False
        ' PanelTemizle removes and disposes whatever screen the panel holds, so only the new form
        ' remains in the panel.
        PanelTemizle(FrmMDI.PnlIcerik)
        FrmMDI.PnlIcerik.Controls.Add(frm)
        ' A non-top-level child form stays hidden after being added, so it has to be made visible
        ' explicitly.
        frm.Visible = True
    End Sub

    ''' <summary>
    ''' Follows the same embed sequence as BtnGeri but loads FrmDersMuzikleri. The order is clear,
    ''' then add, then show, because PanelTemizle clears the whole panel and would take the new form
    ''' with it if that form were added first.
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        Dim frm As New FrmDersMuzikleri
        frm.Dock = DockStyle.Fill
        frm.TopLevel = False
        PanelTemizle(FrmMDI.PnlIcerik)
        FrmMDI.PnlIcerik.Controls.Add(frm)
        frm.Visible = True
    End Sub

    ''' <summary>
    ''' Picks the Sabahci_ Ders_1 Cikis value through ZilSec, passing TextBox3 as its box. The
    ''' fan-out below depends on ZilAdi as it stands after ZilSec returns.
    ''' </summary>
    Private Sub Button62_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        ZilSec(TextBox3, "Ders_1", "Cikis", "Sabahci")
        ' Both tests must pass: if CheckBox75 is unticked or ZilAdi equals "Boş", the other
        ' fourteen rows and their slots are left unchanged.
        If CheckBox75.Checked = True And ZilAdi <> "Boş" Then
            ' These boxes belong to Ders_2 to Ders_15 in order, since TextBox(3k) shows Ders_k's
            ' Cikis value, the same pairing the row handlers pass to ZilSec (for example TextBox15
            ' with Ders_5 via Button58).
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
            ' Ders_1 is written here as well, so all fifteen Sabahci_ Cikis slots end up holding
            ' the same ZilAdi. TextBox3 itself is not assigned in this method.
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

    ''' <summary>
    ''' Each row handler from here down sets a single Sabahci_ Cikis slot through ZilSec with no
    ''' fan-out. All fourteen are disabled while CheckBox75 is ticked.
    ''' </summary>
    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        ZilSec(TextBox6, "Ders_2", "Cikis", "Sabahci")
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        ZilSec(TextBox9, "Ders_3", "Cikis", "Sabahci")
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        ZilSec(TextBox12, "Ders_4", "Cikis", "Sabahci")
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        ZilSec(TextBox15, "Ders_5", "Cikis", "Sabahci")
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        ZilSec(TextBox18, "Ders_6", "Cikis", "Sabahci")
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        ZilSec(TextBox21, "Ders_7", "Cikis", "Sabahci")
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ZilSec(TextBox24, "Ders_8", "Cikis", "Sabahci")
    End Sub

    ''' <summary>
    ''' In the Ders_9 row, Button54 (63 − 9) pairs with TextBox27 (3 × 9).
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        ZilSec(TextBox27, "Ders_9", "Cikis", "Sabahci")
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        ZilSec(TextBox30, "Ders_10", "Cikis", "Sabahci")
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        ZilSec(TextBox33, "Ders_11", "Cikis", "Sabahci")
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ZilSec(TextBox36, "Ders_12", "Cikis", "Sabahci")
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        ZilSec(TextBox39, "Ders_13", "Cikis", "Sabahci")
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        ZilSec(TextBox42, "Ders_14", "Cikis", "Sabahci")
    End Sub

    ''' <summary>
    ''' The last row is Ders_15, using TextBox45 (3 × 15) and Button48 (63 − 15).
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        ZilSec(TextBox45, "Ders_15", "Cikis", "Sabahci")
    End Sub

    ''' <summary>
    ''' Oglenci_ counterpart of Button62: TextBox119 goes to ZilSec for Ders_1, and CheckBox76
    ''' together with the "Boş" check gates the same fan-out.
    ''' </summary>
    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        ZilSec(TextBox119, "Ders_1", "Cikis", "Oglenci")
        If CheckBox76.Checked = True And ZilAdi <> "Boş" Then
            ' Here the boxes run downward: Ders_k (k ≥ 2) shows in TextBox(97 − k), so Ders_2 maps
            ' to TextBox95, Ders_5 to TextBox92 and Ders_15 to TextBox82, matching what the row
            ' handlers pass to ZilSec.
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
            ' As in the Sabahci_ group, all fifteen Oglenci_ Cikis slots receive ZilAdi, Ders_1
            ' included.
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
    ''' Row handlers Button76 down to Button63 each set one Oglenci_ Cikis slot, and CheckBox76
    ''' disables all of them while ticked.
    ''' </summary>
    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        ZilSec(TextBox95, "Ders_2", "Cikis", "Oglenci")
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        ZilSec(TextBox94, "Ders_3", "Cikis", "Oglenci")
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        ZilSec(TextBox93, "Ders_4", "Cikis", "Oglenci")
    End Sub

    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        ZilSec(TextBox92, "Ders_5", "Cikis", "Oglenci")
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        ZilSec(TextBox91, "Ders_6", "Cikis", "Oglenci")
    End Sub

    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        ZilSec(TextBox90, "Ders_7", "Cikis", "Oglenci")
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        ZilSec(TextBox89, "Ders_8", "Cikis", "Oglenci")
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        ZilSec(TextBox88, "Ders_9", "Cikis", "Oglenci")
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        ZilSec(TextBox87, "Ders_10", "Cikis", "Oglenci")
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        ZilSec(TextBox86, "Ders_11", "Cikis", "Oglenci")
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        ZilSec(TextBox85, "Ders_12", "Cikis", "Oglenci")
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        ZilSec(TextBox84, "Ders_13", "Cikis", "Oglenci")
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        ZilSec(TextBox83, "Ders_14", "Cikis", "Oglenci")
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        ZilSec(TextBox82, "Ders_15", "Cikis", "Oglenci")
    End Sub

    ''' <summary>
    ''' Clears the Oglenci_ Giris column by blanking fifteen text boxes and the fifteen Giris Anons_
    ''' slots together, so the screen and globalMuzik agree afterwards. No check box or button state
    ''' is changed, and each slot becomes the empty string.
    ''' </summary>
    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        ' TextBox144 comes first in this column, followed by TextBox142 down to TextBox129.
        ' TextBox143 belongs to the Ogretmen column that Button79 clears.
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
        globalMuzik.Oglenci_.Ders_1.Giris.Anons_ = ""
        globalMuzik.Oglenci_.Ders_2.Giris.Anons_ = ""
        globalMuzik.Oglenci_.Ders_3.Giris.Anons_ = ""
        globalMuzik.Oglenci_.Ders_4.Giris.Anons_ = ""
        globalMuzik.Oglenci_.Ders_5.Giris.Anons_ = ""
        globalMuzik.Oglenci_.Ders_6.Giris.Anons_ = ""
        globalMuzik.Oglenci_.Ders_7.Giris.Anons_ = ""
        globalMuzik.Oglenci_.Ders_8.Giris.Anons_ = ""
        globalMuzik.Oglenci_.Ders_9.Giris.Anons_ = ""
        globalMuzik.Oglenci_.Ders_10.Giris.Anons_ = ""
        globalMuzik.Oglenci_.Ders_11.Giris.Anons_ = ""
        globalMuzik.Oglenci_.Ders_12.Giris.Anons_ = ""
        globalMuzik.Oglenci_.Ders_13.Giris.Anons_ = ""
        globalMuzik.Oglenci_.Ders_14.Giris.Anons_ = ""
        globalMuzik.Oglenci_.Ders_15.Giris.Anons_ = ""


    End Sub

    ''' <summary>
    ''' Clears the Oglenci_ Ogretmen column and its fifteen Ogretmen Anons_ slots in the same way,
    ''' using TextBox143 and then TextBox118 down to TextBox105.
    ''' </summary>
    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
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
        globalMuzik.Oglenci_.Ders_1.Ogretmen.Anons_ = ""
        globalMuzik.Oglenci_.Ders_2.Ogretmen.Anons_ = ""
        globalMuzik.Oglenci_.Ders_3.Ogretmen.Anons_ = ""
        globalMuzik.Oglenci_.Ders_4.Ogretmen.Anons_ = ""
        globalMuzik.Oglenci_.Ders_5.Ogretmen.Anons_ = ""
        globalMuzik.Oglenci_.Ders_6.Ogretmen.Anons_ = ""
        globalMuzik.Oglenci_.Ders_7.Ogretmen.Anons_ = ""
        globalMuzik.Oglenci_.Ders_8.Ogretmen.Anons_ = ""
        globalMuzik.Oglenci_.Ders_9.Ogretmen.Anons_ = ""
        globalMuzik.Oglenci_.Ders_10.Ogretmen.Anons_ = ""
        globalMuzik.Oglenci_.Ders_11.Ogretmen.Anons_ = ""
        globalMuzik.Oglenci_.Ders_12.Ogretmen.Anons_ = ""
        globalMuzik.Oglenci_.Ders_13.Ogretmen.Anons_ = ""
        globalMuzik.Oglenci_.Ders_14.Ogretmen.Anons_ = ""
        globalMuzik.Oglenci_.Ders_15.Ogretmen.Anons_ = ""
    End Sub

    ''' <summary>
    ''' Clears the Oglenci_ Cikis column: TextBox119 plus TextBox95 down to TextBox82, the same
    ''' boxes Button77 and its row handlers fill, and all fifteen Cikis slots. CheckBox76 keeps its
    ''' state, so the next Button77 click can refill the whole column at once.
    ''' </summary>
    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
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
        globalMuzik.Oglenci_.Ders_1.Cikis.Anons_ = ""
        globalMuzik.Oglenci_.Ders_2.Cikis.Anons_ = ""
        globalMuzik.Oglenci_.Ders_3.Cikis.Anons_ = ""
        globalMuzik.Oglenci_.Ders_4.Cikis.Anons_ = ""
        globalMuzik.Oglenci_.Ders_5.Cikis.Anons_ = ""
        globalMuzik.Oglenci_.Ders_6.Cikis.Anons_ = ""
        globalMuzik.Oglenci_.Ders_7.Cikis.Anons_ = ""
        globalMuzik.Oglenci_.Ders_8.Cikis.Anons_ = ""
        globalMuzik.Oglenci_.Ders_9.Cikis.Anons_ = ""
        globalMuzik.Oglenci_.Ders_10.Cikis.Anons_ = ""
        globalMuzik.Oglenci_.Ders_11.Cikis.Anons_ = ""
        globalMuzik.Oglenci_.Ders_12.Cikis.Anons_ = ""
        globalMuzik.Oglenci_.Ders_13.Cikis.Anons_ = ""
        globalMuzik.Oglenci_.Ders_14.Cikis.Anons_ = ""
        globalMuzik.Oglenci_.Ders_15.Cikis.Anons_ = ""

    End Sub

    ''' <summary>
    ''' Clears the Sabahci_ Giris column and its slots. Its boxes step by three from TextBox1 (1, 4,
    ''' 7, …, 43), fifteen in all.
    ''' </summary>
    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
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
        globalMuzik.Sabahci_.Ders_1.Giris.Anons_ = ""
        globalMuzik.Sabahci_.Ders_2.Giris.Anons_ = ""
        globalMuzik.Sabahci_.Ders_3.Giris.Anons_ = ""
        globalMuzik.Sabahci_.Ders_4.Giris.Anons_ = ""
        globalMuzik.Sabahci_.Ders_5.Giris.Anons_ = ""
        globalMuzik.Sabahci_.Ders_6.Giris.Anons_ = ""
        globalMuzik.Sabahci_.Ders_7.Giris.Anons_ = ""
        globalMuzik.Sabahci_.Ders_8.Giris.Anons_ = ""
        globalMuzik.Sabahci_.Ders_9.Giris.Anons_ = ""
        globalMuzik.Sabahci_.Ders_10.Giris.Anons_ = ""
        globalMuzik.Sabahci_.Ders_11.Giris.Anons_ = ""
        globalMuzik.Sabahci_.Ders_12.Giris.Anons_ = ""
        globalMuzik.Sabahci_.Ders_13.Giris.Anons_ = ""
        globalMuzik.Sabahci_.Ders_14.Giris.Anons_ = ""
        globalMuzik.Sabahci_.Ders_15.Giris.Anons_ = ""

    End Sub

    ''' <summary>
    ''' Clears the Sabahci_ Ogretmen column and its slots, with boxes stepping by three from
    ''' TextBox2 (2, 5, 8, …, 44).
    ''' </summary>
    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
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
        globalMuzik.Sabahci_.Ders_1.Ogretmen.Anons_ = ""
        globalMuzik.Sabahci_.Ders_2.Ogretmen.Anons_ = ""
        globalMuzik.Sabahci_.Ders_3.Ogretmen.Anons_ = ""
        globalMuzik.Sabahci_.Ders_4.Ogretmen.Anons_ = ""
        globalMuzik.Sabahci_.Ders_5.Ogretmen.Anons_ = ""
        globalMuzik.Sabahci_.Ders_6.Ogretmen.Anons_ = ""
        globalMuzik.Sabahci_.Ders_7.Ogretmen.Anons_ = ""
        globalMuzik.Sabahci_.Ders_8.Ogretmen.Anons_ = ""
        globalMuzik.Sabahci_.Ders_9.Ogretmen.Anons_ = ""
        globalMuzik.Sabahci_.Ders_10.Ogretmen.Anons_ = ""
        globalMuzik.Sabahci_.Ders_11.Ogretmen.Anons_ = ""
        globalMuzik.Sabahci_.Ders_12.Ogretmen.Anons_ = ""
        globalMuzik.Sabahci_.Ders_13.Ogretmen.Anons_ = ""
        globalMuzik.Sabahci_.Ders_14.Ogretmen.Anons_ = ""
        globalMuzik.Sabahci_.Ders_15.Ogretmen.Anons_ = ""
    End Sub

    ''' <summary>
    ''' Clears the Sabahci_ Cikis column: TextBox(3k) for Ders_k with k from 1 to 15, so TextBox3
    ''' through TextBox45, the same boxes Button62 and its row handlers fill, plus all fifteen Cikis
    ''' slots. CheckBox75 and the row buttons keep their state.
    ''' </summary>
    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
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
        globalMuzik.Sabahci_.Ders_1.Cikis.Anons_ = ""
        globalMuzik.Sabahci_.Ders_2.Cikis.Anons_ = ""
        globalMuzik.Sabahci_.Ders_3.Cikis.Anons_ = ""
        globalMuzik.Sabahci_.Ders_4.Cikis.Anons_ = ""
        globalMuzik.Sabahci_.Ders_5.Cikis.Anons_ = ""
        globalMuzik.Sabahci_.Ders_6.Cikis.Anons_ = ""
        globalMuzik.Sabahci_.Ders_7.Cikis.Anons_ = ""
        globalMuzik.Sabahci_.Ders_8.Cikis.Anons_ = ""
        globalMuzik.Sabahci_.Ders_9.Cikis.Anons_ = ""
        globalMuzik.Sabahci_.Ders_10.Cikis.Anons_ = ""
        globalMuzik.Sabahci_.Ders_11.Cikis.Anons_ = ""
        globalMuzik.Sabahci_.Ders_12.Cikis.Anons_ = ""
        globalMuzik.Sabahci_.Ders_13.Cikis.Anons_ = ""
        globalMuzik.Sabahci_.Ders_14.Cikis.Anons_ = ""
        globalMuzik.Sabahci_.Ders_15.Cikis.Anons_ = ""
    End Sub
End Class
