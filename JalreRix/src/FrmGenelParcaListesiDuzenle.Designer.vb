<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGenelParcaListesiDuzenle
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LstMuzikList = New System.Windows.Forms.ListBox()
        Me.BtnEkle = New System.Windows.Forms.Button()
        Me.BtnSil = New System.Windows.Forms.Button()
        Me.OflMuzikEkle = New System.Windows.Forms.OpenFileDialog()
        Me.LblMuzikSayisi = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LstMuzikList
        '
        Me.LstMuzikList.FormattingEnabled = True
        Me.LstMuzikList.HorizontalScrollbar = True
        Me.LstMuzikList.Location = New System.Drawing.Point(12, 12)
        Me.LstMuzikList.Name = "LstMuzikList"
        Me.LstMuzikList.Size = New System.Drawing.Size(648, 420)
        Me.LstMuzikList.TabIndex = 0
        '
        'BtnEkle
        '
        Me.BtnEkle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEkle.Location = New System.Drawing.Point(673, 12)
        Me.BtnEkle.Name = "BtnEkle"
        Me.BtnEkle.Size = New System.Drawing.Size(75, 23)
        Me.BtnEkle.TabIndex = 1
        Me.BtnEkle.Text = "Müzik Ekle"
        Me.BtnEkle.UseVisualStyleBackColor = True
        '
        'BtnSil
        '
        Me.BtnSil.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSil.Location = New System.Drawing.Point(673, 41)
        Me.BtnSil.Name = "BtnSil"
        Me.BtnSil.Size = New System.Drawing.Size(75, 23)
        Me.BtnSil.TabIndex = 1
        Me.BtnSil.Text = "Müzik Sil"
        Me.BtnSil.UseVisualStyleBackColor = True
        '
        'OflMuzikEkle
        '
        Me.OflMuzikEkle.FileName = "Müzik Seç"
        Me.OflMuzikEkle.Filter = "Müzik Dosyaları|*.mp3;*.wma;*.wav"
        Me.OflMuzikEkle.Multiselect = True
        '
        'LblMuzikSayisi
        '
        Me.LblMuzikSayisi.Location = New System.Drawing.Point(673, 67)
        Me.LblMuzikSayisi.Name = "LblMuzikSayisi"
        Me.LblMuzikSayisi.Size = New System.Drawing.Size(75, 40)
        Me.LblMuzikSayisi.TabIndex = 2
        Me.LblMuzikSayisi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmGenelParcaListesiDuzenle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 440)
        Me.Controls.Add(Me.LblMuzikSayisi)
        Me.Controls.Add(Me.BtnSil)
        Me.Controls.Add(Me.BtnEkle)
        Me.Controls.Add(Me.LstMuzikList)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmGenelParcaListesiDuzenle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aktif Parça Listesi"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LstMuzikList As System.Windows.Forms.ListBox
    Friend WithEvents BtnEkle As System.Windows.Forms.Button
    Friend WithEvents BtnSil As System.Windows.Forms.Button
    Friend WithEvents OflMuzikEkle As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LblMuzikSayisi As System.Windows.Forms.Label
End Class
