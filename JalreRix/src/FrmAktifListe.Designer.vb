<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAktifListe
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
        Me.LblProgram = New System.Windows.Forms.Label
        Me.LvwCalmaPlani = New System.Windows.Forms.ListView
        Me.ClmZil = New System.Windows.Forms.ColumnHeader
        Me.ClmSaat = New System.Windows.Forms.ColumnHeader
        Me.PnlOynatici = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'LblProgram
        '
        Me.LblProgram.Dock = System.Windows.Forms.DockStyle.Top
        Me.LblProgram.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LblProgram.Name = "LblProgram"
        Me.LblProgram.Size = New System.Drawing.Size(681, 36)
        Me.LblProgram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LvwCalmaPlani
        '
        Me.LvwCalmaPlani.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LvwCalmaPlani.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ClmZil, Me.ClmSaat})
        Me.LvwCalmaPlani.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LvwCalmaPlani.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LvwCalmaPlani.FullRowSelect = True
        Me.LvwCalmaPlani.Name = "LvwCalmaPlani"
        Me.LvwCalmaPlani.View = System.Windows.Forms.View.Details
        '
        'ClmZil
        '
        Me.ClmZil.Text = "Zil"
        Me.ClmZil.Width = 250
        '
        'ClmSaat
        '
        Me.ClmSaat.Text = "Saat"
        Me.ClmSaat.Width = 100
        '
        'PnlOynatici
        '
        Me.PnlOynatici.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlOynatici.Name = "PnlOynatici"
        Me.PnlOynatici.Size = New System.Drawing.Size(681, 110)
        '
        'FrmAktifListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(681, 469)
        Me.Controls.Add(Me.LvwCalmaPlani)
        Me.Controls.Add(Me.PnlOynatici)
        Me.Controls.Add(Me.LblProgram)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmAktifListe"
        Me.Text = "Aktif Liste"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LblProgram As System.Windows.Forms.Label
    Friend WithEvents LvwCalmaPlani As System.Windows.Forms.ListView
    Friend WithEvents ClmZil As System.Windows.Forms.ColumnHeader
    Friend WithEvents ClmSaat As System.Windows.Forms.ColumnHeader
    Friend WithEvents PnlOynatici As System.Windows.Forms.Panel
End Class
