<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGenelParcaListesi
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
        Me.LstParcaList = New System.Windows.Forms.ListBox
        Me.BtnEkle = New System.Windows.Forms.Button
        Me.BtnSil = New System.Windows.Forms.Button
        Me.BtnKaydet = New System.Windows.Forms.Button
        Me.TxtSecilenList = New System.Windows.Forms.TextBox
        Me.BtnDuzenle = New System.Windows.Forms.Button
        Me.btnBosBirak = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LstParcaList
        '
        Me.LstParcaList.FormattingEnabled = True
        Me.LstParcaList.Location = New System.Drawing.Point(12, 12)
        Me.LstParcaList.Name = "LstParcaList"
        Me.LstParcaList.Size = New System.Drawing.Size(208, 290)
        Me.LstParcaList.TabIndex = 0
        '
        'BtnEkle
        '
        Me.BtnEkle.Location = New System.Drawing.Point(226, 12)
        Me.BtnEkle.Name = "BtnEkle"
        Me.BtnEkle.Size = New System.Drawing.Size(75, 23)
        Me.BtnEkle.TabIndex = 1
        Me.BtnEkle.Text = "Ekle"
        Me.BtnEkle.UseVisualStyleBackColor = True
        '
        'BtnSil
        '
        Me.BtnSil.Location = New System.Drawing.Point(226, 70)
        Me.BtnSil.Name = "BtnSil"
        Me.BtnSil.Size = New System.Drawing.Size(75, 23)
        Me.BtnSil.TabIndex = 1
        Me.BtnSil.Text = "Sil"
        Me.BtnSil.UseVisualStyleBackColor = True
        '
        'BtnKaydet
        '
        Me.BtnKaydet.Location = New System.Drawing.Point(226, 307)
        Me.BtnKaydet.Name = "BtnKaydet"
        Me.BtnKaydet.Size = New System.Drawing.Size(75, 23)
        Me.BtnKaydet.TabIndex = 1
        Me.BtnKaydet.Text = "Kaydet"
        Me.BtnKaydet.UseVisualStyleBackColor = True
        '
        'TxtSecilenList
        '
        Me.TxtSecilenList.BackColor = System.Drawing.Color.White
        Me.TxtSecilenList.Location = New System.Drawing.Point(12, 308)
        Me.TxtSecilenList.Name = "TxtSecilenList"
        Me.TxtSecilenList.ReadOnly = True
        Me.TxtSecilenList.Size = New System.Drawing.Size(208, 21)
        Me.TxtSecilenList.TabIndex = 2
        '
        'BtnDuzenle
        '
        Me.BtnDuzenle.Location = New System.Drawing.Point(226, 41)
        Me.BtnDuzenle.Name = "BtnDuzenle"
        Me.BtnDuzenle.Size = New System.Drawing.Size(75, 23)
        Me.BtnDuzenle.TabIndex = 1
        Me.BtnDuzenle.Text = "Düzenle"
        Me.BtnDuzenle.UseVisualStyleBackColor = True
        '
        'btnBosBirak
        '
        Me.btnBosBirak.Location = New System.Drawing.Point(226, 99)
        Me.btnBosBirak.Name = "btnBosBirak"
        Me.btnBosBirak.Size = New System.Drawing.Size(75, 23)
        Me.btnBosBirak.TabIndex = 3
        Me.btnBosBirak.Text = "Boş Bırak"
        Me.btnBosBirak.UseVisualStyleBackColor = True
        '
        'FrmGenelParcaListesi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(310, 339)
        Me.Controls.Add(Me.btnBosBirak)
        Me.Controls.Add(Me.TxtSecilenList)
        Me.Controls.Add(Me.BtnKaydet)
        Me.Controls.Add(Me.BtnDuzenle)
        Me.Controls.Add(Me.BtnSil)
        Me.Controls.Add(Me.BtnEkle)
        Me.Controls.Add(Me.LstParcaList)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmGenelParcaListesi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Parça Listesi"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LstParcaList As System.Windows.Forms.ListBox
    Friend WithEvents BtnEkle As System.Windows.Forms.Button
    Friend WithEvents BtnSil As System.Windows.Forms.Button
    Friend WithEvents BtnKaydet As System.Windows.Forms.Button
    Friend WithEvents TxtSecilenList As System.Windows.Forms.TextBox
    Friend WithEvents BtnDuzenle As System.Windows.Forms.Button
    Friend WithEvents btnBosBirak As System.Windows.Forms.Button
End Class
