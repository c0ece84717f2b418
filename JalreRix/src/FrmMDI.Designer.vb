<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMDI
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMDI))
        Me.PnlSol = New System.Windows.Forms.Panel()
        Me.BtnHakkinda = New RenvoTo.Controls.MrtButton()
        Me.BtnYardim = New RenvoTo.Controls.MrtButton()
        Me.BtnAyarlar = New RenvoTo.Controls.MrtButton()
        Me.BtnSaygiDurusu = New RenvoTo.Controls.MrtButton()
        Me.BtnIstiklalMarsi = New RenvoTo.Controls.MrtButton()
        Me.BtnManuelZilCal = New RenvoTo.Controls.MrtButton()
        Me.PnlGenel = New System.Windows.Forms.Panel()
        Me.PnlIcerik = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TmrCal = New System.Windows.Forms.Timer(Me.components)
        Me.ntfMain = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.CmsBilgi = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GösterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GizleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÇıkışToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TmrSistemSaati = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PnlSag = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtGlobalListeAdi = New System.Windows.Forms.TextBox()
        Me.TxtGlobalCalmaTipi = New System.Windows.Forms.TextBox()
        Me.TxtGlobalEtiket = New System.Windows.Forms.TextBox()
        Me.PnlUst = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LblSaat = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ImgLogo = New System.Windows.Forms.PictureBox()
        Me.TmrTenSecondSleep = New System.Windows.Forms.Timer(Me.components)
        Me.PnlSol.SuspendLayout()
        Me.PnlGenel.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CmsBilgi.SuspendLayout()
        Me.PnlSag.SuspendLayout()
        Me.PnlUst.SuspendLayout()
        CType(Me.ImgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlSol
        '
        Me.PnlSol.BackColor = System.Drawing.Color.DimGray
        Me.PnlSol.Controls.Add(Me.BtnHakkinda)
        Me.PnlSol.Controls.Add(Me.BtnYardim)
        Me.PnlSol.Controls.Add(Me.BtnAyarlar)
        Me.PnlSol.Controls.Add(Me.BtnSaygiDurusu)
        Me.PnlSol.Controls.Add(Me.BtnIstiklalMarsi)
        Me.PnlSol.Controls.Add(Me.BtnManuelZilCal)
        Me.PnlSol.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlSol.Location = New System.Drawing.Point(0, 94)
        Me.PnlSol.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlSol.Name = "PnlSol"
        Me.PnlSol.Size = New System.Drawing.Size(117, 495)
        Me.PnlSol.TabIndex = 3
        '
        'BtnHakkinda
        '
        Me.BtnHakkinda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnHakkinda.BackColor = System.Drawing.Color.DimGray
        Me.BtnHakkinda.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BtnHakkinda.GlowColor = System.Drawing.SystemColors.WindowFrame
        Me.BtnHakkinda.Image = My.Resources.Resources.Settings_Info_icon_64_pixel
        Me.BtnHakkinda.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnHakkinda.InnerBorderColor = System.Drawing.Color.DimGray
        Me.BtnHakkinda.Location = New System.Drawing.Point(12, 399)
        Me.BtnHakkinda.Name = "BtnHakkinda"
        Me.BtnHakkinda.OuterBorderColor = System.Drawing.Color.DimGray
        Me.BtnHakkinda.ShineColor = System.Drawing.Color.DimGray
        Me.BtnHakkinda.Size = New System.Drawing.Size(107, 80)
        Me.BtnHakkinda.TabIndex = 7
        Me.BtnHakkinda.Text = "Hakkında"
        Me.BtnHakkinda.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'BtnYardim
        '
        Me.BtnYardim.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnYardim.BackColor = System.Drawing.Color.DimGray
        Me.BtnYardim.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BtnYardim.GlowColor = System.Drawing.SystemColors.WindowFrame
        Me.BtnYardim.Image = CType(resources.GetObject("BtnYardim.Image"), System.Drawing.Image)
        Me.BtnYardim.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnYardim.InnerBorderColor = System.Drawing.Color.DimGray
        Me.BtnYardim.Location = New System.Drawing.Point(12, 329)
        Me.BtnYardim.Name = "BtnYardim"
        Me.BtnYardim.OuterBorderColor = System.Drawing.Color.DimGray
        Me.BtnYardim.ShineColor = System.Drawing.Color.DimGray
        Me.BtnYardim.Size = New System.Drawing.Size(107, 70)
        Me.BtnYardim.TabIndex = 6
        Me.BtnYardim.Text = "Yardım"
        Me.BtnYardim.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'BtnAyarlar
        '
        Me.BtnAyarlar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAyarlar.BackColor = System.Drawing.Color.DimGray
        Me.BtnAyarlar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BtnAyarlar.GlowColor = System.Drawing.SystemColors.WindowFrame
        Me.BtnAyarlar.Image = CType(resources.GetObject("BtnAyarlar.Image"), System.Drawing.Image)
        Me.BtnAyarlar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnAyarlar.InnerBorderColor = System.Drawing.Color.DimGray
        Me.BtnAyarlar.Location = New System.Drawing.Point(12, 249)
        Me.BtnAyarlar.Name = "BtnAyarlar"
        Me.BtnAyarlar.OuterBorderColor = System.Drawing.Color.DimGray
        Me.BtnAyarlar.ShineColor = System.Drawing.Color.DimGray
        Me.BtnAyarlar.Size = New System.Drawing.Size(107, 80)
        Me.BtnAyarlar.TabIndex = 4
        Me.BtnAyarlar.Text = "Ayarlar"
        Me.BtnAyarlar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'BtnSaygiDurusu
        '
        Me.BtnSaygiDurusu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSaygiDurusu.BackColor = System.Drawing.Color.DimGray
        Me.BtnSaygiDurusu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BtnSaygiDurusu.GlowColor = System.Drawing.SystemColors.WindowFrame
        Me.BtnSaygiDurusu.Image = CType(resources.GetObject("BtnSaygiDurusu.Image"), System.Drawing.Image)
        Me.BtnSaygiDurusu.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnSaygiDurusu.InnerBorderColor = System.Drawing.Color.DimGray
        Me.BtnSaygiDurusu.Location = New System.Drawing.Point(12, 169)
        Me.BtnSaygiDurusu.Name = "BtnSaygiDurusu"
        Me.BtnSaygiDurusu.OuterBorderColor = System.Drawing.Color.DimGray
        Me.BtnSaygiDurusu.ShineColor = System.Drawing.Color.DimGray
        Me.BtnSaygiDurusu.Size = New System.Drawing.Size(107, 80)
        Me.BtnSaygiDurusu.TabIndex = 3
        Me.BtnSaygiDurusu.Text = "Saygı Duruşu"
        Me.BtnSaygiDurusu.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'BtnIstiklalMarsi
        '
        Me.BtnIstiklalMarsi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnIstiklalMarsi.BackColor = System.Drawing.Color.DimGray
        Me.BtnIstiklalMarsi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BtnIstiklalMarsi.GlowColor = System.Drawing.SystemColors.WindowFrame
        Me.BtnIstiklalMarsi.Image = CType(resources.GetObject("BtnIstiklalMarsi.Image"), System.Drawing.Image)
        Me.BtnIstiklalMarsi.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnIstiklalMarsi.InnerBorderColor = System.Drawing.Color.DimGray
        Me.BtnIstiklalMarsi.Location = New System.Drawing.Point(12, 89)
        Me.BtnIstiklalMarsi.Name = "BtnIstiklalMarsi"
        Me.BtnIstiklalMarsi.OuterBorderColor = System.Drawing.Color.DimGray
        Me.BtnIstiklalMarsi.ShineColor = System.Drawing.Color.DimGray
        Me.BtnIstiklalMarsi.Size = New System.Drawing.Size(107, 80)
        Me.BtnIstiklalMarsi.TabIndex = 2
        Me.BtnIstiklalMarsi.Text = "İstiklal Marşı"
        Me.BtnIstiklalMarsi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'BtnManuelZilCal
        '
        Me.BtnManuelZilCal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnManuelZilCal.BackColor = System.Drawing.Color.DimGray
        Me.BtnManuelZilCal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BtnManuelZilCal.GlowColor = System.Drawing.Color.DimGray
        Me.BtnManuelZilCal.Image = CType(resources.GetObject("BtnManuelZilCal.Image"), System.Drawing.Image)
        Me.BtnManuelZilCal.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnManuelZilCal.InnerBorderColor = System.Drawing.Color.DimGray
        Me.BtnManuelZilCal.Location = New System.Drawing.Point(12, 9)
        Me.BtnManuelZilCal.Name = "BtnManuelZilCal"
        Me.BtnManuelZilCal.OuterBorderColor = System.Drawing.Color.DimGray
        Me.BtnManuelZilCal.ShineColor = System.Drawing.Color.DimGray
        Me.BtnManuelZilCal.Size = New System.Drawing.Size(107, 80)
        Me.BtnManuelZilCal.TabIndex = 0
        Me.BtnManuelZilCal.Text = "Manuel Zil Çal"
        Me.BtnManuelZilCal.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PnlGenel
        '
        Me.PnlGenel.BackColor = System.Drawing.Color.White
        Me.PnlGenel.Controls.Add(Me.PnlIcerik)
        Me.PnlGenel.Controls.Add(Me.Panel1)
        Me.PnlGenel.Controls.Add(Me.PictureBox2)
        Me.PnlGenel.Location = New System.Drawing.Point(117, 94)
        Me.PnlGenel.Margin = New System.Windows.Forms.Padding(20)
        Me.PnlGenel.MaximumSize = New System.Drawing.Size(733, 492)
        Me.PnlGenel.MinimumSize = New System.Drawing.Size(733, 492)
        Me.PnlGenel.Name = "PnlGenel"
        Me.PnlGenel.Size = New System.Drawing.Size(733, 492)
        Me.PnlGenel.TabIndex = 4
        '
        'PnlIcerik
        '
        Me.PnlIcerik.BackColor = System.Drawing.Color.White
        Me.PnlIcerik.Location = New System.Drawing.Point(18, 12)
        Me.PnlIcerik.MaximumSize = New System.Drawing.Size(696, 469)
        Me.PnlIcerik.MinimumSize = New System.Drawing.Size(696, 469)
        Me.PnlIcerik.Name = "PnlIcerik"
        Me.PnlIcerik.Size = New System.Drawing.Size(696, 469)
        Me.PnlIcerik.TabIndex = 11
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(726, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(7, 492)
        Me.Panel1.TabIndex = 7
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(726, 492)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'TmrCal
        '
        Me.TmrCal.Interval = 1000
        '
        'ntfMain
        '
        Me.ntfMain.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ntfMain.BalloonTipText = "Dordetra Zil"
        Me.ntfMain.BalloonTipTitle = "Dordetra Zil"
        Me.ntfMain.ContextMenuStrip = Me.CmsBilgi
        Me.ntfMain.Icon = CType(resources.GetObject("ntfMain.Icon"), System.Drawing.Icon)
        Me.ntfMain.Text = "Dordetra Zil"
        Me.ntfMain.Visible = True
        '
        'CmsBilgi
        '
        Me.CmsBilgi.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GösterToolStripMenuItem, Me.GizleToolStripMenuItem, Me.ÇıkışToolStripMenuItem})
        Me.CmsBilgi.Name = "CmsBilgi"
        Me.CmsBilgi.Size = New System.Drawing.Size(109, 70)
        '
        'GösterToolStripMenuItem
        '
        Me.GösterToolStripMenuItem.Name = "GösterToolStripMenuItem"
        Me.GösterToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.GösterToolStripMenuItem.Text = "Göster"
        '
        'GizleToolStripMenuItem
        '
        Me.GizleToolStripMenuItem.Name = "GizleToolStripMenuItem"
        Me.GizleToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.GizleToolStripMenuItem.Text = "Gizle"
        '
        'ÇıkışToolStripMenuItem
        '
        Me.ÇıkışToolStripMenuItem.Name = "ÇıkışToolStripMenuItem"
        Me.ÇıkışToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.ÇıkışToolStripMenuItem.Text = "Çıkış"
        '
        'TmrSistemSaati
        '
        '
        'PnlSag
        '
        Me.PnlSag.BackColor = System.Drawing.Color.DimGray
        Me.PnlSag.BackgroundImage = My.Resources.Resources.HeadZil
        Me.PnlSag.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlSag.Controls.Add(Me.Label1)
        Me.PnlSag.Controls.Add(Me.Panel7)
        Me.PnlSag.Controls.Add(Me.Label7)
        Me.PnlSag.Controls.Add(Me.Label6)
        Me.PnlSag.Controls.Add(Me.TxtGlobalListeAdi)
        Me.PnlSag.Controls.Add(Me.TxtGlobalCalmaTipi)
        Me.PnlSag.Controls.Add(Me.TxtGlobalEtiket)
        Me.PnlSag.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSag.Location = New System.Drawing.Point(0, 589)
        Me.PnlSag.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlSag.Name = "PnlSag"
        Me.PnlSag.Size = New System.Drawing.Size(850, 81)
        Me.PnlSag.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(40, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 345
        '
        'Panel7
        '
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(850, 8)
        Me.Panel7.TabIndex = 344
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(321, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 343
        Me.Label7.Text = "DORDETRA SES"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(384, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(439, 13)
        Me.Label6.TabIndex = 342
        Me.Label6.Text = "Elektronik Ses Sistemleri Teknik Servis. Proje. Satış. (0555) 555 01 02 www.audio-" & _
            "service.example"
        '
        'TxtGlobalListeAdi
        '
        Me.TxtGlobalListeAdi.BackColor = System.Drawing.Color.White
        Me.TxtGlobalListeAdi.Location = New System.Drawing.Point(321, 14)
        Me.TxtGlobalListeAdi.Name = "TxtGlobalListeAdi"
        Me.TxtGlobalListeAdi.ReadOnly = True
        Me.TxtGlobalListeAdi.Size = New System.Drawing.Size(134, 21)
        Me.TxtGlobalListeAdi.TabIndex = 7
        Me.TxtGlobalListeAdi.TabStop = False
        '
        'TxtGlobalCalmaTipi
        '
        Me.TxtGlobalCalmaTipi.BackColor = System.Drawing.Color.White
        Me.TxtGlobalCalmaTipi.Location = New System.Drawing.Point(597, 14)
        Me.TxtGlobalCalmaTipi.Name = "TxtGlobalCalmaTipi"
        Me.TxtGlobalCalmaTipi.ReadOnly = True
        Me.TxtGlobalCalmaTipi.Size = New System.Drawing.Size(134, 21)
        Me.TxtGlobalCalmaTipi.TabIndex = 9
        Me.TxtGlobalCalmaTipi.TabStop = False
        '
        'TxtGlobalEtiket
        '
        Me.TxtGlobalEtiket.BackColor = System.Drawing.Color.White
        Me.TxtGlobalEtiket.Location = New System.Drawing.Point(457, 14)
        Me.TxtGlobalEtiket.Name = "TxtGlobalEtiket"
        Me.TxtGlobalEtiket.ReadOnly = True
        Me.TxtGlobalEtiket.Size = New System.Drawing.Size(138, 21)
        Me.TxtGlobalEtiket.TabIndex = 8
        Me.TxtGlobalEtiket.TabStop = False
        '
        'PnlUst
        '
        Me.PnlUst.BackColor = System.Drawing.Color.DimGray
        Me.PnlUst.BackgroundImage = My.Resources.Resources.HeadZil
        Me.PnlUst.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlUst.Controls.Add(Me.Label28)
        Me.PnlUst.Controls.Add(Me.LblSaat)
        Me.PnlUst.Controls.Add(Me.Panel6)
        Me.PnlUst.Controls.Add(Me.Label5)
        Me.PnlUst.Controls.Add(Me.ImgLogo)
        Me.PnlUst.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlUst.Location = New System.Drawing.Point(0, 0)
        Me.PnlUst.Margin = New System.Windows.Forms.Padding(0)
        Me.PnlUst.Name = "PnlUst"
        Me.PnlUst.Size = New System.Drawing.Size(850, 94)
        Me.PnlUst.TabIndex = 0
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(381, 38)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(380, 13)
        Me.Label28.TabIndex = 335
        Me.Label28.Text = "Ücretsiz Okul Zil Programı Versiyon 1.0.0 www.school-bell.example (0555) 555 01 01"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LblSaat
        '
        Me.LblSaat.BackColor = System.Drawing.Color.Transparent
        Me.LblSaat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.LblSaat.ForeColor = System.Drawing.Color.White
        Me.LblSaat.Location = New System.Drawing.Point(115, 33)
        Me.LblSaat.Name = "LblSaat"
        Me.LblSaat.Size = New System.Drawing.Size(184, 23)
        Me.LblSaat.TabIndex = 338
        Me.LblSaat.Text = "Saat : DD : SN Gün"
        Me.LblSaat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Location = New System.Drawing.Point(0, 86)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(850, 8)
        Me.Panel6.TabIndex = 337
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(321, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 336
        Me.Label5.Text = "DORDETRA ZİL"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ImgLogo
        '
        Me.ImgLogo.BackColor = System.Drawing.Color.Transparent
        Me.ImgLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ImgLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImgLogo.Image = CType(resources.GetObject("ImgLogo.Image"), System.Drawing.Image)
        Me.ImgLogo.Location = New System.Drawing.Point(29, 14)
        Me.ImgLogo.Name = "ImgLogo"
        Me.ImgLogo.Size = New System.Drawing.Size(77, 67)
        Me.ImgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ImgLogo.TabIndex = 334
        Me.ImgLogo.TabStop = False
        '
        'TmrTenSecondSleep
        '
        Me.TmrTenSecondSleep.Interval = 10000
        '
        'FrmMDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(850, 670)
        Me.Controls.Add(Me.PnlGenel)
        Me.Controls.Add(Me.PnlSol)
        Me.Controls.Add(Me.PnlSag)
        Me.Controls.Add(Me.PnlUst)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(860, 699)
        Me.MinimumSize = New System.Drawing.Size(860, 699)
        Me.Name = "FrmMDI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dordetra Zil"
        Me.PnlSol.ResumeLayout(False)
        Me.PnlGenel.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CmsBilgi.ResumeLayout(False)
        Me.PnlSag.ResumeLayout(False)
        Me.PnlSag.PerformLayout()
        Me.PnlUst.ResumeLayout(False)
        Me.PnlUst.PerformLayout()
        CType(Me.ImgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlUst As System.Windows.Forms.Panel
    Friend WithEvents PnlSag As System.Windows.Forms.Panel
    Friend WithEvents PnlSol As System.Windows.Forms.Panel
    Friend WithEvents BtnManuelZilCal As RenvoTo.Controls.MrtButton
    Friend WithEvents BtnAyarlar As RenvoTo.Controls.MrtButton
    Friend WithEvents BtnSaygiDurusu As RenvoTo.Controls.MrtButton
    Friend WithEvents BtnIstiklalMarsi As RenvoTo.Controls.MrtButton
    Friend WithEvents ImgLogo As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtGlobalListeAdi As System.Windows.Forms.TextBox
    Friend WithEvents TxtGlobalCalmaTipi As System.Windows.Forms.TextBox
    Friend WithEvents TxtGlobalEtiket As System.Windows.Forms.TextBox
    Friend WithEvents PnlGenel As System.Windows.Forms.Panel
    Friend WithEvents TmrCal As System.Windows.Forms.Timer
    Friend WithEvents ntfMain As System.Windows.Forms.NotifyIcon
    Friend WithEvents TmrSistemSaati As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PnlIcerik As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CmsBilgi As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GösterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÇıkışToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GizleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnYardim As RenvoTo.Controls.MrtButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents BtnHakkinda As RenvoTo.Controls.MrtButton
    Friend WithEvents LblSaat As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TmrTenSecondSleep As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
