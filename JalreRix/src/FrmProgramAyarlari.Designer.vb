<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProgramAyarlari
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
        Me.components = New System.ComponentModel.Container
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolBildiri = New System.Windows.Forms.ToolStripStatusLabel
        Me.TxtListeAdi = New System.Windows.Forms.TextBox
        Me.TxtEtiket = New System.Windows.Forms.TextBox
        Me.CmbCalmaTipi = New System.Windows.Forms.ComboBox
        Me.CmbGun = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.DtPicTarih = New System.Windows.Forms.DateTimePicker
        Me.CalBaslangic = New System.Windows.Forms.MonthCalendar
        Me.CalBitis = New System.Windows.Forms.MonthCalendar
        Me.BtnKaydet = New System.Windows.Forms.Button
        Me.BtnEkleCikar = New System.Windows.Forms.Button
        Me.ErrBosBirakilamaz = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.StatusStrip1.SuspendLayout()
        CType(Me.ErrBosBirakilamaz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolBildiri})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 447)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(681, 22)
        Me.StatusStrip1.TabIndex = 8
        '
        'ToolBildiri
        '
        Me.ToolBildiri.Name = "ToolBildiri"
        Me.ToolBildiri.Size = New System.Drawing.Size(136, 17)
        Me.ToolBildiri.Text = "Program Çalma Zamanı:"
        '
        'TxtListeAdi
        '
        Me.TxtListeAdi.BackColor = System.Drawing.Color.White
        Me.TxtListeAdi.Location = New System.Drawing.Point(84, 32)
        Me.TxtListeAdi.Name = "TxtListeAdi"
        Me.TxtListeAdi.ReadOnly = True
        Me.TxtListeAdi.Size = New System.Drawing.Size(163, 21)
        Me.TxtListeAdi.TabIndex = 23
        Me.TxtListeAdi.TabStop = False
        '
        'TxtEtiket
        '
        Me.TxtEtiket.BackColor = System.Drawing.Color.White
        Me.TxtEtiket.Location = New System.Drawing.Point(84, 85)
        Me.TxtEtiket.Name = "TxtEtiket"
        Me.TxtEtiket.Size = New System.Drawing.Size(163, 21)
        Me.TxtEtiket.TabIndex = 22
        Me.TxtEtiket.TabStop = False
        '
        'CmbCalmaTipi
        '
        Me.CmbCalmaTipi.BackColor = System.Drawing.Color.White
        Me.CmbCalmaTipi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCalmaTipi.FormattingEnabled = True
        Me.CmbCalmaTipi.Items.AddRange(New Object() {"Gün", "Tarih", "Tarih Aralığı"})
        Me.CmbCalmaTipi.Location = New System.Drawing.Point(84, 138)
        Me.CmbCalmaTipi.Name = "CmbCalmaTipi"
        Me.CmbCalmaTipi.Size = New System.Drawing.Size(163, 21)
        Me.CmbCalmaTipi.TabIndex = 25
        Me.CmbCalmaTipi.TabStop = False
        '
        'CmbGun
        '
        Me.CmbGun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbGun.FormattingEnabled = True
        Me.CmbGun.Items.AddRange(New Object() {"Hafta İçi", "Pazartesi", "Salı", "Çarşamba", "Perşembe", "Cuma", "Cumartesi", "Pazar"})
        Me.CmbGun.Location = New System.Drawing.Point(84, 191)
        Me.CmbGun.Name = "CmbGun"
        Me.CmbGun.Size = New System.Drawing.Size(163, 21)
        Me.CmbGun.TabIndex = 24
        Me.CmbGun.TabStop = False
        Me.CmbGun.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(84, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Program Adı"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(84, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Program Adı"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(84, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Program Tarihi"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(84, 172)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 13)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Program Zamanı"
        Me.Label4.Visible = False
        '
        'DtPicTarih
        '
        Me.DtPicTarih.Location = New System.Drawing.Point(84, 191)
        Me.DtPicTarih.Name = "DtPicTarih"
        Me.DtPicTarih.Size = New System.Drawing.Size(163, 21)
        Me.DtPicTarih.TabIndex = 30
        Me.DtPicTarih.TabStop = False
        Me.DtPicTarih.Visible = False
        '
        'CalBaslangic
        '
        Me.CalBaslangic.Location = New System.Drawing.Point(84, 191)
        Me.CalBaslangic.Name = "CalBaslangic"
        Me.CalBaslangic.TabIndex = 32
        Me.CalBaslangic.TabStop = False
        Me.CalBaslangic.Visible = False
        '
        'CalBitis
        '
        Me.CalBitis.Location = New System.Drawing.Point(336, 191)
        Me.CalBitis.Name = "CalBitis"
        Me.CalBitis.TabIndex = 31
        Me.CalBitis.TabStop = False
        Me.CalBitis.Visible = False
        '
        'BtnKaydet
        '
        Me.BtnKaydet.Location = New System.Drawing.Point(570, 445)
        Me.BtnKaydet.Name = "BtnKaydet"
        Me.BtnKaydet.Size = New System.Drawing.Size(111, 23)
        Me.BtnKaydet.TabIndex = 33
        Me.BtnKaydet.TabStop = False
        Me.BtnKaydet.Text = "Değişiklikleri Kadet"
        Me.BtnKaydet.UseVisualStyleBackColor = True
        '
        'BtnEkleCikar
        '
        Me.BtnEkleCikar.Location = New System.Drawing.Point(253, 190)
        Me.BtnEkleCikar.Name = "BtnEkleCikar"
        Me.BtnEkleCikar.Size = New System.Drawing.Size(53, 23)
        Me.BtnEkleCikar.TabIndex = 34
        Me.BtnEkleCikar.Text = "Ekle"
        Me.BtnEkleCikar.UseVisualStyleBackColor = True
        Me.BtnEkleCikar.Visible = False
        '
        'ErrBosBirakilamaz
        '
        Me.ErrBosBirakilamaz.ContainerControl = Me
        '
        'FrmProgramAyarlari
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(681, 469)
        Me.Controls.Add(Me.BtnEkleCikar)
        Me.Controls.Add(Me.BtnKaydet)
        Me.Controls.Add(Me.CalBitis)
        Me.Controls.Add(Me.CalBaslangic)
        Me.Controls.Add(Me.DtPicTarih)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmbGun)
        Me.Controls.Add(Me.CmbCalmaTipi)
        Me.Controls.Add(Me.TxtEtiket)
        Me.Controls.Add(Me.TxtListeAdi)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmProgramAyarlari"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Liste Ayarları"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.ErrBosBirakilamaz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolBildiri As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TxtListeAdi As System.Windows.Forms.TextBox
    Friend WithEvents TxtEtiket As System.Windows.Forms.TextBox
    Friend WithEvents CmbCalmaTipi As System.Windows.Forms.ComboBox
    Friend WithEvents CmbGun As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DtPicTarih As System.Windows.Forms.DateTimePicker
    Friend WithEvents CalBaslangic As System.Windows.Forms.MonthCalendar
    Friend WithEvents CalBitis As System.Windows.Forms.MonthCalendar
    Friend WithEvents BtnKaydet As System.Windows.Forms.Button
    Friend WithEvents BtnEkleCikar As System.Windows.Forms.Button
    Friend WithEvents ErrBosBirakilamaz As System.Windows.Forms.ErrorProvider
End Class
