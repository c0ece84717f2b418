<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHakkinda
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblAd = New System.Windows.Forms.Label
        Me.LblVersiyon = New System.Windows.Forms.Label
        Me.LnkSite = New System.Windows.Forms.LinkLabel
        Me.LnkSite2 = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'LblAd
        '
        Me.LblAd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAd.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LblAd.Location = New System.Drawing.Point(190, 140)
        Me.LblAd.Name = "LblAd"
        Me.LblAd.Size = New System.Drawing.Size(300, 30)
        Me.LblAd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblVersiyon
        '
        Me.LblVersiyon.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblVersiyon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LblVersiyon.Location = New System.Drawing.Point(190, 175)
        Me.LblVersiyon.Name = "LblVersiyon"
        Me.LblVersiyon.Size = New System.Drawing.Size(300, 20)
        Me.LblVersiyon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LnkSite
        '
        Me.LnkSite.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LnkSite.Location = New System.Drawing.Point(190, 210)
        Me.LnkSite.Name = "LnkSite"
        Me.LnkSite.Size = New System.Drawing.Size(300, 20)
        Me.LnkSite.Text = "www.school-bell.example"
        Me.LnkSite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LnkSite2
        '
        Me.LnkSite2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LnkSite2.Location = New System.Drawing.Point(190, 235)
        Me.LnkSite2.Name = "LnkSite2"
        Me.LnkSite2.Size = New System.Drawing.Size(300, 20)
        Me.LnkSite2.Text = "www.audio-service.example"
        Me.LnkSite2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmHakkinda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(681, 469)
        Me.Controls.Add(Me.LnkSite2)
        Me.Controls.Add(Me.LnkSite)
        Me.Controls.Add(Me.LblVersiyon)
        Me.Controls.Add(Me.LblAd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmHakkinda"
        Me.Text = "Hakkında"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LblAd As System.Windows.Forms.Label
    Friend WithEvents LblVersiyon As System.Windows.Forms.Label
    Friend WithEvents LnkSite As System.Windows.Forms.LinkLabel
    Friend WithEvents LnkSite2 As System.Windows.Forms.LinkLabel
End Class
