<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNewDersMuzikleri
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Ofl = New System.Windows.Forms.OpenFileDialog()
        Me.CheckBox75 = New System.Windows.Forms.CheckBox()
        Me.CmbTenefusSes = New System.Windows.Forms.ComboBox()
        Me.CheckBox74 = New System.Windows.Forms.CheckBox()
        Me.CmbDersSaatiSes = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.CheckBox76 = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CheckBox77 = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button106 = New System.Windows.Forms.Button()
        Me.Button107 = New System.Windows.Forms.Button()
        Me.Button108 = New System.Windows.Forms.Button()
        Me.Button109 = New System.Windows.Forms.Button()
        Me.Button110 = New System.Windows.Forms.Button()
        Me.Button111 = New System.Windows.Forms.Button()
        Me.Button112 = New System.Windows.Forms.Button()
        Me.Button113 = New System.Windows.Forms.Button()
        Me.Button114 = New System.Windows.Forms.Button()
        Me.Button115 = New System.Windows.Forms.Button()
        Me.Button116 = New System.Windows.Forms.Button()
        Me.Button117 = New System.Windows.Forms.Button()
        Me.Button118 = New System.Windows.Forms.Button()
        Me.Button119 = New System.Windows.Forms.Button()
        Me.Button120 = New System.Windows.Forms.Button()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox143 = New System.Windows.Forms.TextBox()
        Me.PnlDersMuzikleriSabahNew = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.PnlDersMuzikleriOglenNew = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PnlDersMuzikleriSabahNew.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlDersMuzikleriOglenNew.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ofl
        '
        Me.Ofl.FileName = "Müzik Seç"
        Me.Ofl.Filter = "Müzik Dosyaları|*.mp3;*.wma;*.wav"
        Me.Ofl.Title = "Müzik Seç"
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Checked = True
        Me.CheckBox75.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox75.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox75.Location = New System.Drawing.Point(384, 424)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox75.TabIndex = 5
        Me.CheckBox75.TabStop = False
        Me.CheckBox75.Text = "Tümüne Uygula"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CmbTenefusSes
        '
        Me.CmbTenefusSes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbTenefusSes.FormattingEnabled = True
        Me.CmbTenefusSes.Items.AddRange(New Object() {"Kapalı", "10", "20", "30", "40", "50", "60", "70", "80", "90", "100"})
        Me.CmbTenefusSes.Location = New System.Drawing.Point(571, 7)
        Me.CmbTenefusSes.Name = "CmbTenefusSes"
        Me.CmbTenefusSes.Size = New System.Drawing.Size(52, 21)
        Me.CmbTenefusSes.TabIndex = 45
        Me.CmbTenefusSes.TabStop = False
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Checked = True
        Me.CheckBox74.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox74.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox74.Location = New System.Drawing.Point(129, 424)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox74.TabIndex = 4
        Me.CheckBox74.TabStop = False
        Me.CheckBox74.Text = "Tümüne Uygula"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'CmbDersSaatiSes
        '
        Me.CmbDersSaatiSes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbDersSaatiSes.FormattingEnabled = True
        Me.CmbDersSaatiSes.Items.AddRange(New Object() {"Kapalı", "10", "20", "30", "40", "50", "60", "70", "80", "90", "100"})
        Me.CmbDersSaatiSes.Location = New System.Drawing.Point(316, 7)
        Me.CmbDersSaatiSes.Name = "CmbDersSaatiSes"
        Me.CmbDersSaatiSes.Size = New System.Drawing.Size(52, 21)
        Me.CmbDersSaatiSes.TabIndex = 44
        Me.CmbDersSaatiSes.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(58, 402)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 13)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "15. Ders"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(58, 376)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 13)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "14. Ders"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(58, 350)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 13)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "13. Ders"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(58, 324)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 13)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "12. Ders"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(58, 298)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 13)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "11. Ders"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(58, 272)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "10. Ders"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(58, 246)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 13)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "09. Ders"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(58, 220)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 13)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "08. Ders"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(58, 194)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 13)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "07. Ders"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(58, 168)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "06. Ders"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(58, 142)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "05. Ders"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(58, 116)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "04. Ders"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(58, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 13)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "03. Ders"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(58, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "02. Ders"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(58, 38)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "01. Ders"
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(571, 397)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(52, 23)
        Me.Button45.TabIndex = 1
        Me.Button45.TabStop = False
        Me.Button45.Text = "Değiştir"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(571, 371)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(52, 23)
        Me.Button42.TabIndex = 1
        Me.Button42.TabStop = False
        Me.Button42.Text = "Değiştir"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(571, 345)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(52, 23)
        Me.Button39.TabIndex = 1
        Me.Button39.TabStop = False
        Me.Button39.Text = "Değiştir"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(571, 319)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(52, 23)
        Me.Button36.TabIndex = 1
        Me.Button36.TabStop = False
        Me.Button36.Text = "Değiştir"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(571, 293)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(52, 23)
        Me.Button33.TabIndex = 1
        Me.Button33.TabStop = False
        Me.Button33.Text = "Değiştir"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(571, 267)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(52, 23)
        Me.Button30.TabIndex = 1
        Me.Button30.TabStop = False
        Me.Button30.Text = "Değiştir"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(571, 241)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(52, 23)
        Me.Button27.TabIndex = 1
        Me.Button27.TabStop = False
        Me.Button27.Text = "Değiştir"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(571, 215)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(52, 23)
        Me.Button24.TabIndex = 1
        Me.Button24.TabStop = False
        Me.Button24.Text = "Değiştir"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(571, 189)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(52, 23)
        Me.Button21.TabIndex = 1
        Me.Button21.TabStop = False
        Me.Button21.Text = "Değiştir"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(571, 163)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(52, 23)
        Me.Button18.TabIndex = 1
        Me.Button18.TabStop = False
        Me.Button18.Text = "Değiştir"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(571, 137)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(52, 23)
        Me.Button15.TabIndex = 1
        Me.Button15.TabStop = False
        Me.Button15.Text = "Değiştir"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(571, 111)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(52, 23)
        Me.Button12.TabIndex = 1
        Me.Button12.TabStop = False
        Me.Button12.Text = "Değiştir"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(571, 85)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(52, 23)
        Me.Button9.TabIndex = 1
        Me.Button9.TabStop = False
        Me.Button9.Text = "Değiştir"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(571, 59)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(52, 23)
        Me.Button6.TabIndex = 1
        Me.Button6.TabStop = False
        Me.Button6.Text = "Değiştir"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(571, 33)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(52, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.TabStop = False
        Me.Button3.Text = "Değiştir"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(316, 397)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(52, 23)
        Me.Button44.TabIndex = 1
        Me.Button44.TabStop = False
        Me.Button44.Text = "Değiştir"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(316, 371)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(52, 23)
        Me.Button41.TabIndex = 1
        Me.Button41.TabStop = False
        Me.Button41.Text = "Değiştir"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(316, 345)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(52, 23)
        Me.Button38.TabIndex = 1
        Me.Button38.TabStop = False
        Me.Button38.Text = "Değiştir"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(316, 319)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(52, 23)
        Me.Button35.TabIndex = 1
        Me.Button35.TabStop = False
        Me.Button35.Text = "Değiştir"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(316, 293)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(52, 23)
        Me.Button32.TabIndex = 1
        Me.Button32.TabStop = False
        Me.Button32.Text = "Değiştir"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(316, 267)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(52, 23)
        Me.Button29.TabIndex = 1
        Me.Button29.TabStop = False
        Me.Button29.Text = "Değiştir"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(316, 241)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(52, 23)
        Me.Button26.TabIndex = 1
        Me.Button26.TabStop = False
        Me.Button26.Text = "Değiştir"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(316, 215)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(52, 23)
        Me.Button23.TabIndex = 1
        Me.Button23.TabStop = False
        Me.Button23.Text = "Değiştir"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(316, 189)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(52, 23)
        Me.Button20.TabIndex = 1
        Me.Button20.TabStop = False
        Me.Button20.Text = "Değiştir"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(316, 163)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(52, 23)
        Me.Button17.TabIndex = 1
        Me.Button17.TabStop = False
        Me.Button17.Text = "Değiştir"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(316, 137)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(52, 23)
        Me.Button14.TabIndex = 1
        Me.Button14.TabStop = False
        Me.Button14.Text = "Değiştir"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(316, 111)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(52, 23)
        Me.Button11.TabIndex = 1
        Me.Button11.TabStop = False
        Me.Button11.Text = "Değiştir"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(316, 85)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(52, 23)
        Me.Button8.TabIndex = 1
        Me.Button8.TabStop = False
        Me.Button8.Text = "Değiştir"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(316, 59)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(52, 23)
        Me.Button5.TabIndex = 1
        Me.Button5.TabStop = False
        Me.Button5.Text = "Değiştir"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(316, 33)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(52, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.TabStop = False
        Me.Button2.Text = "Değiştir"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.White
        Me.TextBox45.Location = New System.Drawing.Point(384, 398)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(186, 21)
        Me.TextBox45.TabIndex = 0
        Me.TextBox45.TabStop = False
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.White
        Me.TextBox42.Location = New System.Drawing.Point(384, 372)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(186, 21)
        Me.TextBox42.TabIndex = 0
        Me.TextBox42.TabStop = False
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.White
        Me.TextBox39.Location = New System.Drawing.Point(384, 346)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(186, 21)
        Me.TextBox39.TabIndex = 0
        Me.TextBox39.TabStop = False
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.White
        Me.TextBox36.Location = New System.Drawing.Point(384, 320)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(186, 21)
        Me.TextBox36.TabIndex = 0
        Me.TextBox36.TabStop = False
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.White
        Me.TextBox33.Location = New System.Drawing.Point(384, 294)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(186, 21)
        Me.TextBox33.TabIndex = 0
        Me.TextBox33.TabStop = False
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.White
        Me.TextBox30.Location = New System.Drawing.Point(384, 268)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(186, 21)
        Me.TextBox30.TabIndex = 0
        Me.TextBox30.TabStop = False
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.White
        Me.TextBox27.Location = New System.Drawing.Point(384, 242)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(186, 21)
        Me.TextBox27.TabIndex = 0
        Me.TextBox27.TabStop = False
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.White
        Me.TextBox24.Location = New System.Drawing.Point(384, 216)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(186, 21)
        Me.TextBox24.TabIndex = 0
        Me.TextBox24.TabStop = False
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.White
        Me.TextBox21.Location = New System.Drawing.Point(384, 190)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(186, 21)
        Me.TextBox21.TabIndex = 0
        Me.TextBox21.TabStop = False
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.White
        Me.TextBox18.Location = New System.Drawing.Point(384, 164)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(186, 21)
        Me.TextBox18.TabIndex = 0
        Me.TextBox18.TabStop = False
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.White
        Me.TextBox15.Location = New System.Drawing.Point(384, 138)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(186, 21)
        Me.TextBox15.TabIndex = 0
        Me.TextBox15.TabStop = False
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.White
        Me.TextBox12.Location = New System.Drawing.Point(384, 112)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(186, 21)
        Me.TextBox12.TabIndex = 0
        Me.TextBox12.TabStop = False
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Location = New System.Drawing.Point(384, 86)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(186, 21)
        Me.TextBox9.TabIndex = 0
        Me.TextBox9.TabStop = False
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.Location = New System.Drawing.Point(384, 60)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(186, 21)
        Me.TextBox6.TabIndex = 0
        Me.TextBox6.TabStop = False
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.White
        Me.TextBox44.Location = New System.Drawing.Point(129, 398)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(186, 21)
        Me.TextBox44.TabIndex = 0
        Me.TextBox44.TabStop = False
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.White
        Me.TextBox41.Location = New System.Drawing.Point(129, 372)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(186, 21)
        Me.TextBox41.TabIndex = 0
        Me.TextBox41.TabStop = False
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.White
        Me.TextBox38.Location = New System.Drawing.Point(129, 346)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(186, 21)
        Me.TextBox38.TabIndex = 0
        Me.TextBox38.TabStop = False
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.White
        Me.TextBox35.Location = New System.Drawing.Point(129, 320)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(186, 21)
        Me.TextBox35.TabIndex = 0
        Me.TextBox35.TabStop = False
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.White
        Me.TextBox32.Location = New System.Drawing.Point(129, 294)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(186, 21)
        Me.TextBox32.TabIndex = 0
        Me.TextBox32.TabStop = False
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.Location = New System.Drawing.Point(129, 268)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(186, 21)
        Me.TextBox29.TabIndex = 0
        Me.TextBox29.TabStop = False
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.White
        Me.TextBox26.Location = New System.Drawing.Point(129, 242)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(186, 21)
        Me.TextBox26.TabIndex = 0
        Me.TextBox26.TabStop = False
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.White
        Me.TextBox23.Location = New System.Drawing.Point(129, 216)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(186, 21)
        Me.TextBox23.TabIndex = 0
        Me.TextBox23.TabStop = False
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.White
        Me.TextBox20.Location = New System.Drawing.Point(129, 190)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(186, 21)
        Me.TextBox20.TabIndex = 0
        Me.TextBox20.TabStop = False
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.White
        Me.TextBox17.Location = New System.Drawing.Point(129, 164)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(186, 21)
        Me.TextBox17.TabIndex = 0
        Me.TextBox17.TabStop = False
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.Location = New System.Drawing.Point(129, 138)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(186, 21)
        Me.TextBox14.TabIndex = 0
        Me.TextBox14.TabStop = False
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.White
        Me.TextBox11.Location = New System.Drawing.Point(129, 112)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(186, 21)
        Me.TextBox11.TabIndex = 0
        Me.TextBox11.TabStop = False
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.Location = New System.Drawing.Point(129, 86)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(186, 21)
        Me.TextBox8.TabIndex = 0
        Me.TextBox8.TabStop = False
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(129, 60)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(186, 21)
        Me.TextBox5.TabIndex = 0
        Me.TextBox5.TabStop = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(384, 34)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(186, 21)
        Me.TextBox3.TabIndex = 0
        Me.TextBox3.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(129, 34)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(186, 21)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.TabStop = False
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Checked = True
        Me.CheckBox76.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox76.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox76.Location = New System.Drawing.Point(384, 422)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox76.TabIndex = 32
        Me.CheckBox76.TabStop = False
        Me.CheckBox76.Text = "Tümüne Uygula"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(58, 400)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 13)
        Me.Label22.TabIndex = 52
        Me.Label22.Text = "15. Ders"
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Checked = True
        Me.CheckBox77.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox77.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox77.Location = New System.Drawing.Point(129, 422)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox77.TabIndex = 31
        Me.CheckBox77.TabStop = False
        Me.CheckBox77.Text = "Tümüne Uygula"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(58, 374)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 13)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "14. Ders"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(58, 348)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 13)
        Me.Label24.TabIndex = 50
        Me.Label24.Text = "13. Ders"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(58, 322)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 13)
        Me.Label25.TabIndex = 53
        Me.Label25.Text = "12. Ders"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(58, 296)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 13)
        Me.Label26.TabIndex = 56
        Me.Label26.Text = "11. Ders"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(58, 270)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(48, 13)
        Me.Label27.TabIndex = 55
        Me.Label27.Text = "10. Ders"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(58, 244)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 13)
        Me.Label28.TabIndex = 54
        Me.Label28.Text = "09. Ders"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(58, 218)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(48, 13)
        Me.Label29.TabIndex = 49
        Me.Label29.Text = "08. Ders"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(58, 192)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(48, 13)
        Me.Label30.TabIndex = 44
        Me.Label30.Text = "07. Ders"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(58, 166)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(48, 13)
        Me.Label31.TabIndex = 43
        Me.Label31.Text = "06. Ders"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(58, 140)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 13)
        Me.Label32.TabIndex = 42
        Me.Label32.Text = "05. Ders"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(58, 114)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 13)
        Me.Label33.TabIndex = 45
        Me.Label33.Text = "04. Ders"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(58, 88)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(48, 13)
        Me.Label34.TabIndex = 48
        Me.Label34.Text = "03. Ders"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(58, 62)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(48, 13)
        Me.Label35.TabIndex = 47
        Me.Label35.Text = "02. Ders"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(58, 36)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(48, 13)
        Me.Label36.TabIndex = 46
        Me.Label36.Text = "01. Ders"
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(571, 395)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(52, 23)
        Me.Button82.TabIndex = 1
        Me.Button82.TabStop = False
        Me.Button82.Text = "Değiştir"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(571, 369)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(52, 23)
        Me.Button83.TabIndex = 1
        Me.Button83.TabStop = False
        Me.Button83.Text = "Değiştir"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Button84
        '
        Me.Button84.Location = New System.Drawing.Point(571, 343)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(52, 23)
        Me.Button84.TabIndex = 1
        Me.Button84.TabStop = False
        Me.Button84.Text = "Değiştir"
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.Location = New System.Drawing.Point(571, 317)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(52, 23)
        Me.Button85.TabIndex = 1
        Me.Button85.TabStop = False
        Me.Button85.Text = "Değiştir"
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.Location = New System.Drawing.Point(571, 291)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(52, 23)
        Me.Button86.TabIndex = 1
        Me.Button86.TabStop = False
        Me.Button86.Text = "Değiştir"
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button87
        '
        Me.Button87.Location = New System.Drawing.Point(571, 265)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(52, 23)
        Me.Button87.TabIndex = 1
        Me.Button87.TabStop = False
        Me.Button87.Text = "Değiştir"
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.Location = New System.Drawing.Point(571, 239)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(52, 23)
        Me.Button88.TabIndex = 1
        Me.Button88.TabStop = False
        Me.Button88.Text = "Değiştir"
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(571, 213)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(52, 23)
        Me.Button89.TabIndex = 1
        Me.Button89.TabStop = False
        Me.Button89.Text = "Değiştir"
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(571, 187)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(52, 23)
        Me.Button90.TabIndex = 1
        Me.Button90.TabStop = False
        Me.Button90.Text = "Değiştir"
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(571, 161)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(52, 23)
        Me.Button91.TabIndex = 1
        Me.Button91.TabStop = False
        Me.Button91.Text = "Değiştir"
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Button92
        '
        Me.Button92.Location = New System.Drawing.Point(571, 135)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(52, 23)
        Me.Button92.TabIndex = 1
        Me.Button92.TabStop = False
        Me.Button92.Text = "Değiştir"
        Me.Button92.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(571, 109)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(52, 23)
        Me.Button93.TabIndex = 1
        Me.Button93.TabStop = False
        Me.Button93.Text = "Değiştir"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button94
        '
        Me.Button94.Location = New System.Drawing.Point(571, 83)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(52, 23)
        Me.Button94.TabIndex = 1
        Me.Button94.TabStop = False
        Me.Button94.Text = "Değiştir"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Location = New System.Drawing.Point(571, 57)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(52, 23)
        Me.Button95.TabIndex = 1
        Me.Button95.TabStop = False
        Me.Button95.Text = "Değiştir"
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Location = New System.Drawing.Point(571, 31)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(52, 23)
        Me.Button96.TabIndex = 1
        Me.Button96.TabStop = False
        Me.Button96.Text = "Değiştir"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button106
        '
        Me.Button106.Location = New System.Drawing.Point(316, 395)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(52, 23)
        Me.Button106.TabIndex = 1
        Me.Button106.TabStop = False
        Me.Button106.Text = "Değiştir"
        Me.Button106.UseVisualStyleBackColor = True
        '
        'Button107
        '
        Me.Button107.Location = New System.Drawing.Point(316, 369)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(52, 23)
        Me.Button107.TabIndex = 1
        Me.Button107.TabStop = False
        Me.Button107.Text = "Değiştir"
        Me.Button107.UseVisualStyleBackColor = True
        '
        'Button108
        '
        Me.Button108.Location = New System.Drawing.Point(316, 343)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(52, 23)
        Me.Button108.TabIndex = 1
        Me.Button108.TabStop = False
        Me.Button108.Text = "Değiştir"
        Me.Button108.UseVisualStyleBackColor = True
        '
        'Button109
        '
        Me.Button109.Location = New System.Drawing.Point(316, 317)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(52, 23)
        Me.Button109.TabIndex = 1
        Me.Button109.TabStop = False
        Me.Button109.Text = "Değiştir"
        Me.Button109.UseVisualStyleBackColor = True
        '
        'Button110
        '
        Me.Button110.Location = New System.Drawing.Point(316, 291)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(52, 23)
        Me.Button110.TabIndex = 1
        Me.Button110.TabStop = False
        Me.Button110.Text = "Değiştir"
        Me.Button110.UseVisualStyleBackColor = True
        '
        'Button111
        '
        Me.Button111.Location = New System.Drawing.Point(316, 265)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(52, 23)
        Me.Button111.TabIndex = 1
        Me.Button111.TabStop = False
        Me.Button111.Text = "Değiştir"
        Me.Button111.UseVisualStyleBackColor = True
        '
        'Button112
        '
        Me.Button112.Location = New System.Drawing.Point(316, 239)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(52, 23)
        Me.Button112.TabIndex = 1
        Me.Button112.TabStop = False
        Me.Button112.Text = "Değiştir"
        Me.Button112.UseVisualStyleBackColor = True
        '
        'Button113
        '
        Me.Button113.Location = New System.Drawing.Point(316, 213)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(52, 23)
        Me.Button113.TabIndex = 1
        Me.Button113.TabStop = False
        Me.Button113.Text = "Değiştir"
        Me.Button113.UseVisualStyleBackColor = True
        '
        'Button114
        '
        Me.Button114.Location = New System.Drawing.Point(316, 187)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(52, 23)
        Me.Button114.TabIndex = 1
        Me.Button114.TabStop = False
        Me.Button114.Text = "Değiştir"
        Me.Button114.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(316, 161)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(52, 23)
        Me.Button115.TabIndex = 1
        Me.Button115.TabStop = False
        Me.Button115.Text = "Değiştir"
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Button116
        '
        Me.Button116.Location = New System.Drawing.Point(316, 135)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(52, 23)
        Me.Button116.TabIndex = 1
        Me.Button116.TabStop = False
        Me.Button116.Text = "Değiştir"
        Me.Button116.UseVisualStyleBackColor = True
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(316, 109)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(52, 23)
        Me.Button117.TabIndex = 1
        Me.Button117.TabStop = False
        Me.Button117.Text = "Değiştir"
        Me.Button117.UseVisualStyleBackColor = True
        '
        'Button118
        '
        Me.Button118.Location = New System.Drawing.Point(316, 83)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(52, 23)
        Me.Button118.TabIndex = 1
        Me.Button118.TabStop = False
        Me.Button118.Text = "Değiştir"
        Me.Button118.UseVisualStyleBackColor = True
        '
        'Button119
        '
        Me.Button119.Location = New System.Drawing.Point(316, 57)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(52, 23)
        Me.Button119.TabIndex = 1
        Me.Button119.TabStop = False
        Me.Button119.Text = "Değiştir"
        Me.Button119.UseVisualStyleBackColor = True
        '
        'Button120
        '
        Me.Button120.Location = New System.Drawing.Point(316, 31)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(52, 23)
        Me.Button120.TabIndex = 1
        Me.Button120.TabStop = False
        Me.Button120.Text = "Değiştir"
        Me.Button120.UseVisualStyleBackColor = True
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.White
        Me.TextBox82.Location = New System.Drawing.Point(384, 396)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.ReadOnly = True
        Me.TextBox82.Size = New System.Drawing.Size(186, 21)
        Me.TextBox82.TabIndex = 0
        Me.TextBox82.TabStop = False
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.White
        Me.TextBox83.Location = New System.Drawing.Point(384, 370)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.ReadOnly = True
        Me.TextBox83.Size = New System.Drawing.Size(186, 21)
        Me.TextBox83.TabIndex = 0
        Me.TextBox83.TabStop = False
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.White
        Me.TextBox84.Location = New System.Drawing.Point(384, 344)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.ReadOnly = True
        Me.TextBox84.Size = New System.Drawing.Size(186, 21)
        Me.TextBox84.TabIndex = 0
        Me.TextBox84.TabStop = False
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.White
        Me.TextBox85.Location = New System.Drawing.Point(384, 318)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.ReadOnly = True
        Me.TextBox85.Size = New System.Drawing.Size(186, 21)
        Me.TextBox85.TabIndex = 0
        Me.TextBox85.TabStop = False
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.White
        Me.TextBox86.Location = New System.Drawing.Point(384, 292)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.Size = New System.Drawing.Size(186, 21)
        Me.TextBox86.TabIndex = 0
        Me.TextBox86.TabStop = False
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.White
        Me.TextBox87.Location = New System.Drawing.Point(384, 266)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.ReadOnly = True
        Me.TextBox87.Size = New System.Drawing.Size(186, 21)
        Me.TextBox87.TabIndex = 0
        Me.TextBox87.TabStop = False
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.White
        Me.TextBox88.Location = New System.Drawing.Point(384, 240)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.ReadOnly = True
        Me.TextBox88.Size = New System.Drawing.Size(186, 21)
        Me.TextBox88.TabIndex = 0
        Me.TextBox88.TabStop = False
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.White
        Me.TextBox89.Location = New System.Drawing.Point(384, 214)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.ReadOnly = True
        Me.TextBox89.Size = New System.Drawing.Size(186, 21)
        Me.TextBox89.TabIndex = 0
        Me.TextBox89.TabStop = False
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.White
        Me.TextBox90.Location = New System.Drawing.Point(384, 188)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.ReadOnly = True
        Me.TextBox90.Size = New System.Drawing.Size(186, 21)
        Me.TextBox90.TabIndex = 0
        Me.TextBox90.TabStop = False
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.White
        Me.TextBox91.Location = New System.Drawing.Point(384, 162)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.ReadOnly = True
        Me.TextBox91.Size = New System.Drawing.Size(186, 21)
        Me.TextBox91.TabIndex = 0
        Me.TextBox91.TabStop = False
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.White
        Me.TextBox92.Location = New System.Drawing.Point(384, 136)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.Size = New System.Drawing.Size(186, 21)
        Me.TextBox92.TabIndex = 0
        Me.TextBox92.TabStop = False
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.White
        Me.TextBox93.Location = New System.Drawing.Point(384, 110)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.ReadOnly = True
        Me.TextBox93.Size = New System.Drawing.Size(186, 21)
        Me.TextBox93.TabIndex = 0
        Me.TextBox93.TabStop = False
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.White
        Me.TextBox94.Location = New System.Drawing.Point(384, 84)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.ReadOnly = True
        Me.TextBox94.Size = New System.Drawing.Size(186, 21)
        Me.TextBox94.TabIndex = 0
        Me.TextBox94.TabStop = False
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.White
        Me.TextBox95.Location = New System.Drawing.Point(384, 58)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(186, 21)
        Me.TextBox95.TabIndex = 0
        Me.TextBox95.TabStop = False
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.White
        Me.TextBox105.Location = New System.Drawing.Point(129, 396)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.Size = New System.Drawing.Size(186, 21)
        Me.TextBox105.TabIndex = 0
        Me.TextBox105.TabStop = False
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.White
        Me.TextBox106.Location = New System.Drawing.Point(129, 370)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(186, 21)
        Me.TextBox106.TabIndex = 0
        Me.TextBox106.TabStop = False
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.White
        Me.TextBox107.Location = New System.Drawing.Point(129, 344)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.ReadOnly = True
        Me.TextBox107.Size = New System.Drawing.Size(186, 21)
        Me.TextBox107.TabIndex = 0
        Me.TextBox107.TabStop = False
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.White
        Me.TextBox108.Location = New System.Drawing.Point(129, 318)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.ReadOnly = True
        Me.TextBox108.Size = New System.Drawing.Size(186, 21)
        Me.TextBox108.TabIndex = 0
        Me.TextBox108.TabStop = False
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.White
        Me.TextBox109.Location = New System.Drawing.Point(129, 292)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.ReadOnly = True
        Me.TextBox109.Size = New System.Drawing.Size(186, 21)
        Me.TextBox109.TabIndex = 0
        Me.TextBox109.TabStop = False
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.White
        Me.TextBox110.Location = New System.Drawing.Point(129, 266)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.ReadOnly = True
        Me.TextBox110.Size = New System.Drawing.Size(186, 21)
        Me.TextBox110.TabIndex = 0
        Me.TextBox110.TabStop = False
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.White
        Me.TextBox111.Location = New System.Drawing.Point(129, 240)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.ReadOnly = True
        Me.TextBox111.Size = New System.Drawing.Size(186, 21)
        Me.TextBox111.TabIndex = 0
        Me.TextBox111.TabStop = False
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.White
        Me.TextBox112.Location = New System.Drawing.Point(129, 214)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Size = New System.Drawing.Size(186, 21)
        Me.TextBox112.TabIndex = 0
        Me.TextBox112.TabStop = False
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.White
        Me.TextBox113.Location = New System.Drawing.Point(129, 188)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.ReadOnly = True
        Me.TextBox113.Size = New System.Drawing.Size(186, 21)
        Me.TextBox113.TabIndex = 0
        Me.TextBox113.TabStop = False
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.White
        Me.TextBox114.Location = New System.Drawing.Point(129, 162)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.ReadOnly = True
        Me.TextBox114.Size = New System.Drawing.Size(186, 21)
        Me.TextBox114.TabIndex = 0
        Me.TextBox114.TabStop = False
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.White
        Me.TextBox115.Location = New System.Drawing.Point(129, 136)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.ReadOnly = True
        Me.TextBox115.Size = New System.Drawing.Size(186, 21)
        Me.TextBox115.TabIndex = 0
        Me.TextBox115.TabStop = False
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.White
        Me.TextBox116.Location = New System.Drawing.Point(129, 110)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.ReadOnly = True
        Me.TextBox116.Size = New System.Drawing.Size(186, 21)
        Me.TextBox116.TabIndex = 0
        Me.TextBox116.TabStop = False
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.White
        Me.TextBox117.Location = New System.Drawing.Point(129, 84)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.ReadOnly = True
        Me.TextBox117.Size = New System.Drawing.Size(186, 21)
        Me.TextBox117.TabIndex = 0
        Me.TextBox117.TabStop = False
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.White
        Me.TextBox118.Location = New System.Drawing.Point(129, 58)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.ReadOnly = True
        Me.TextBox118.Size = New System.Drawing.Size(186, 21)
        Me.TextBox118.TabIndex = 0
        Me.TextBox118.TabStop = False
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.White
        Me.TextBox119.Location = New System.Drawing.Point(384, 32)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.ReadOnly = True
        Me.TextBox119.Size = New System.Drawing.Size(186, 21)
        Me.TextBox119.TabIndex = 0
        Me.TextBox119.TabStop = False
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.Color.White
        Me.TextBox143.Location = New System.Drawing.Point(129, 32)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.ReadOnly = True
        Me.TextBox143.Size = New System.Drawing.Size(186, 21)
        Me.TextBox143.TabIndex = 0
        Me.TextBox143.TabStop = False
        '
        'PnlDersMuzikleriSabahNew
        '
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.PictureBox2)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.PictureBox1)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label5)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label6)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label1)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button48)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button49)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.CheckBox75)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.CmbTenefusSes)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.CheckBox74)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox2)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.CmbDersSaatiSes)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox3)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label21)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox5)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label20)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox8)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label19)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox11)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label18)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox14)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label17)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox17)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label16)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox20)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label15)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox23)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label14)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox26)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label13)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox29)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label12)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox32)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label11)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox35)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label10)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox38)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label9)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox41)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label8)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox44)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Label7)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox6)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox9)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox12)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox15)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox18)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox21)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox24)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox27)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox30)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox33)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox36)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox39)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox42)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.TextBox45)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button2)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button45)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button5)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button8)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button42)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button11)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button39)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button14)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button17)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button36)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button20)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button33)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button23)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button26)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button30)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button29)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button27)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button32)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button35)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button24)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button38)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button21)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button41)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button18)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button44)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button15)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button3)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button12)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button6)
        Me.PnlDersMuzikleriSabahNew.Controls.Add(Me.Button9)
        Me.PnlDersMuzikleriSabahNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDersMuzikleriSabahNew.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.PnlDersMuzikleriSabahNew.Location = New System.Drawing.Point(0, 0)
        Me.PnlDersMuzikleriSabahNew.Name = "PnlDersMuzikleriSabahNew"
        Me.PnlDersMuzikleriSabahNew.Size = New System.Drawing.Size(681, 469)
        Me.PnlDersMuzikleriSabahNew.TabIndex = 3
        '
        'PictureBox2
        '
        Me.PictureBox2.ErrorImage = My.Resources.Resources.Volume3
        Me.PictureBox2.Image = My.Resources.Resources.Volume3
        Me.PictureBox2.Location = New System.Drawing.Point(541, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 645
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = My.Resources.Resources.Volume3
        Me.PictureBox1.Image = My.Resources.Resources.Volume3
        Me.PictureBox1.Location = New System.Drawing.Point(286, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 644
        Me.PictureBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(384, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 13)
        Me.Label5.TabIndex = 643
        Me.Label5.Text = "Tenefüs Müzik Listesi"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(129, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 13)
        Me.Label6.TabIndex = 642
        Me.Label6.Text = "Ders Müzik Listesi"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(96, 448)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(479, 16)
        Me.Label1.TabIndex = 637
        Me.Label1.Text = "Yeni Program - Müzik Listesi Sabahcı"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button48
        '
        Me.Button48.ForeColor = System.Drawing.Color.Black
        Me.Button48.Location = New System.Drawing.Point(0, 445)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(59, 23)
        Me.Button48.TabIndex = 636
        Me.Button48.TabStop = False
        Me.Button48.Text = "Geri"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.ForeColor = System.Drawing.Color.Black
        Me.Button49.Location = New System.Drawing.Point(622, 445)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(59, 23)
        Me.Button49.TabIndex = 635
        Me.Button49.TabStop = False
        Me.Button49.Text = "İleri"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'PnlDersMuzikleriOglenNew
        '
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label4)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label3)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label2)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button1)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button4)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.CheckBox76)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label22)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.CheckBox77)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox143)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label23)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox119)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label24)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox118)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label25)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox117)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label26)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox116)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label27)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox115)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label28)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox114)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label29)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox113)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label30)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox112)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label31)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox111)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label32)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox110)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label33)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox109)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label34)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox108)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label35)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox107)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Label36)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox106)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox105)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox95)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox94)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox93)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox92)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox91)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox90)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox89)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox88)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox87)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox86)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox85)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox84)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox83)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button82)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.TextBox82)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button120)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button83)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button119)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button84)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button118)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button117)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button85)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button116)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button86)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button115)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button114)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button87)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button113)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button88)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button112)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button111)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button89)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button110)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button90)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button109)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button91)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button108)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button92)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button107)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button93)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button106)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button94)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button96)
        Me.PnlDersMuzikleriOglenNew.Controls.Add(Me.Button95)
        Me.PnlDersMuzikleriOglenNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDersMuzikleriOglenNew.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.PnlDersMuzikleriOglenNew.Location = New System.Drawing.Point(0, 0)
        Me.PnlDersMuzikleriOglenNew.Name = "PnlDersMuzikleriOglenNew"
        Me.PnlDersMuzikleriOglenNew.Size = New System.Drawing.Size(681, 469)
        Me.PnlDersMuzikleriOglenNew.TabIndex = 4
        Me.PnlDersMuzikleriOglenNew.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(384, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 13)
        Me.Label4.TabIndex = 641
        Me.Label4.Text = "Tenefüs Müzik Listesi"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(129, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 641
        Me.Label3.Text = "Ders Müzik Listesi"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(96, 448)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(479, 16)
        Me.Label2.TabIndex = 640
        Me.Label2.Text = "Yeni Program - Müzik Listesi Öğlenci"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(0, 445)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 23)
        Me.Button1.TabIndex = 639
        Me.Button1.TabStop = False
        Me.Button1.Text = "Geri"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(622, 445)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(59, 23)
        Me.Button4.TabIndex = 638
        Me.Button4.TabStop = False
        Me.Button4.Text = "İleri"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'FrmNewDersMuzikleri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(681, 469)
        Me.Controls.Add(Me.PnlDersMuzikleriOglenNew)
        Me.Controls.Add(Me.PnlDersMuzikleriSabahNew)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmNewDersMuzikleri"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmNewDersMuzikleri"
        Me.PnlDersMuzikleriSabahNew.ResumeLayout(False)
        Me.PnlDersMuzikleriSabahNew.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlDersMuzikleriOglenNew.ResumeLayout(False)
        Me.PnlDersMuzikleriOglenNew.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Ofl As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CheckBox75 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox74 As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox76 As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CheckBox77 As System.Windows.Forms.CheckBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents Button111 As System.Windows.Forms.Button
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents Button119 As System.Windows.Forms.Button
    Friend WithEvents Button120 As System.Windows.Forms.Button
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents PnlDersMuzikleriSabahNew As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents PnlDersMuzikleriOglenNew As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
