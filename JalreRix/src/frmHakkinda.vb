''' <summary>
''' The About screen, shown inside FrmMDI's content panel: the program's name, its version and the
''' two web links that FrmMDI opens.
''' </summary>
Public Class frmHakkinda

    Private Sub frmHakkinda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LblAd.Text = FrmMDI.Label5.Text
        LblVersiyon.Text = "Versiyon: " & My.Application.Info.Version.ToString
    End Sub

    Private Sub LnkSite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LnkSite.LinkClicked
        FrmMDI.LinkDordetraSes()
    End Sub

    Private Sub LnkSite2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LnkSite2.LinkClicked
        FrmMDI.LinkDordetraSes2()
    End Sub
End Class
