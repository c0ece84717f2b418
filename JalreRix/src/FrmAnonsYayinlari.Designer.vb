<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAnonsYayinlari
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CheckBox75 = New System.Windows.Forms.CheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.CheckBox74 = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.CheckBox73 = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.CheckBox76 = New System.Windows.Forms.CheckBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.CheckBox77 = New System.Windows.Forms.CheckBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.CheckBox78 = New System.Windows.Forms.CheckBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Button82 = New System.Windows.Forms.Button
        Me.Button83 = New System.Windows.Forms.Button
        Me.Button84 = New System.Windows.Forms.Button
        Me.Button85 = New System.Windows.Forms.Button
        Me.Button86 = New System.Windows.Forms.Button
        Me.Button87 = New System.Windows.Forms.Button
        Me.Button88 = New System.Windows.Forms.Button
        Me.Button89 = New System.Windows.Forms.Button
        Me.Button90 = New System.Windows.Forms.Button
        Me.Button91 = New System.Windows.Forms.Button
        Me.Button92 = New System.Windows.Forms.Button
        Me.Button93 = New System.Windows.Forms.Button
        Me.Button94 = New System.Windows.Forms.Button
        Me.Button95 = New System.Windows.Forms.Button
        Me.Button96 = New System.Windows.Forms.Button
        Me.Button106 = New System.Windows.Forms.Button
        Me.Button107 = New System.Windows.Forms.Button
        Me.Button108 = New System.Windows.Forms.Button
        Me.Button109 = New System.Windows.Forms.Button
        Me.Button110 = New System.Windows.Forms.Button
        Me.Button111 = New System.Windows.Forms.Button
        Me.Button112 = New System.Windows.Forms.Button
        Me.Button113 = New System.Windows.Forms.Button
        Me.Button114 = New System.Windows.Forms.Button
        Me.Button115 = New System.Windows.Forms.Button
        Me.Button116 = New System.Windows.Forms.Button
        Me.Button117 = New System.Windows.Forms.Button
        Me.Button118 = New System.Windows.Forms.Button
        Me.Button119 = New System.Windows.Forms.Button
        Me.Button120 = New System.Windows.Forms.Button
        Me.Button130 = New System.Windows.Forms.Button
        Me.Button131 = New System.Windows.Forms.Button
        Me.Button132 = New System.Windows.Forms.Button
        Me.Button133 = New System.Windows.Forms.Button
        Me.Button134 = New System.Windows.Forms.Button
        Me.Button135 = New System.Windows.Forms.Button
        Me.Button136 = New System.Windows.Forms.Button
        Me.Button137 = New System.Windows.Forms.Button
        Me.Button138 = New System.Windows.Forms.Button
        Me.Button139 = New System.Windows.Forms.Button
        Me.Button140 = New System.Windows.Forms.Button
        Me.Button141 = New System.Windows.Forms.Button
        Me.Button142 = New System.Windows.Forms.Button
        Me.Button143 = New System.Windows.Forms.Button
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.Button144 = New System.Windows.Forms.Button
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.TextBox110 = New System.Windows.Forms.TextBox
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.TextBox113 = New System.Windows.Forms.TextBox
        Me.TextBox114 = New System.Windows.Forms.TextBox
        Me.TextBox115 = New System.Windows.Forms.TextBox
        Me.TextBox116 = New System.Windows.Forms.TextBox
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.TextBox118 = New System.Windows.Forms.TextBox
        Me.TextBox119 = New System.Windows.Forms.TextBox
        Me.TextBox129 = New System.Windows.Forms.TextBox
        Me.TextBox130 = New System.Windows.Forms.TextBox
        Me.TextBox131 = New System.Windows.Forms.TextBox
        Me.TextBox132 = New System.Windows.Forms.TextBox
        Me.TextBox133 = New System.Windows.Forms.TextBox
        Me.TextBox134 = New System.Windows.Forms.TextBox
        Me.TextBox135 = New System.Windows.Forms.TextBox
        Me.TextBox136 = New System.Windows.Forms.TextBox
        Me.TextBox137 = New System.Windows.Forms.TextBox
        Me.TextBox138 = New System.Windows.Forms.TextBox
        Me.TextBox139 = New System.Windows.Forms.TextBox
        Me.TextBox140 = New System.Windows.Forms.TextBox
        Me.TextBox141 = New System.Windows.Forms.TextBox
        Me.TextBox142 = New System.Windows.Forms.TextBox
        Me.TextBox143 = New System.Windows.Forms.TextBox
        Me.TextBox144 = New System.Windows.Forms.TextBox
        Me.OflZil = New System.Windows.Forms.OpenFileDialog
        Me.PnlSabahAnons = New System.Windows.Forms.Panel
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button60 = New System.Windows.Forms.Button
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button62 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnGeri = New System.Windows.Forms.Button
        Me.BtnIleri = New System.Windows.Forms.Button
        Me.PnlOglenAnons = New System.Windows.Forms.Panel
        Me.Button80 = New System.Windows.Forms.Button
        Me.Button79 = New System.Windows.Forms.Button
        Me.Button78 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button63 = New System.Windows.Forms.Button
        Me.Button64 = New System.Windows.Forms.Button
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.Button67 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.Button70 = New System.Windows.Forms.Button
        Me.Button71 = New System.Windows.Forms.Button
        Me.Button72 = New System.Windows.Forms.Button
        Me.Button73 = New System.Windows.Forms.Button
        Me.Button74 = New System.Windows.Forms.Button
        Me.Button75 = New System.Windows.Forms.Button
        Me.Button76 = New System.Windows.Forms.Button
        Me.Button77 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button81 = New System.Windows.Forms.Button
        Me.Button97 = New System.Windows.Forms.Button
        Me.Button98 = New System.Windows.Forms.Button
        Me.PnlSabahAnons.SuspendLayout()
        Me.PnlOglenAnons.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Checked = True
        Me.CheckBox75.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox75.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox75.ForeColor = System.Drawing.Color.Black
        Me.CheckBox75.Location = New System.Drawing.Point(474, 420)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox75.TabIndex = 2
        Me.CheckBox75.TabStop = False
        Me.CheckBox75.Text = "Tümüne Uygula"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(22, 398)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(47, 13)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "15. Ders"
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Checked = True
        Me.CheckBox74.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox74.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox74.ForeColor = System.Drawing.Color.Black
        Me.CheckBox74.Location = New System.Drawing.Point(281, 420)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox74.TabIndex = 2
        Me.CheckBox74.TabStop = False
        Me.CheckBox74.Text = "Tümüne Uygula"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(22, 372)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 13)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "14. Ders"
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Checked = True
        Me.CheckBox73.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox73.ForeColor = System.Drawing.Color.Black
        Me.CheckBox73.Location = New System.Drawing.Point(88, 420)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox73.TabIndex = 2
        Me.CheckBox73.TabStop = False
        Me.CheckBox73.Text = "Tümüne Uygula"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(22, 346)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "13. Ders"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(22, 320)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 13)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "12. Ders"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(22, 294)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "11. Ders"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(22, 268)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 13)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "10. Ders"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(22, 242)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "09. Ders"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(22, 216)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "08. Ders"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(22, 190)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "07. Ders"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(22, 164)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "06. Ders"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(22, 138)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "05. Ders"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(22, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "04. Ders"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(22, 86)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "03. Ders"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(22, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "02. Ders"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(22, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "01. Ders"
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(708, 387)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(52, 23)
        Me.Button45.TabIndex = 1
        Me.Button45.TabStop = False
        Me.Button45.Text = "Değiştir"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(708, 361)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(52, 23)
        Me.Button42.TabIndex = 1
        Me.Button42.TabStop = False
        Me.Button42.Text = "Değiştir"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(708, 335)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(52, 23)
        Me.Button39.TabIndex = 1
        Me.Button39.TabStop = False
        Me.Button39.Text = "Değiştir"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(708, 309)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(52, 23)
        Me.Button36.TabIndex = 1
        Me.Button36.TabStop = False
        Me.Button36.Text = "Değiştir"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(708, 283)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(52, 23)
        Me.Button33.TabIndex = 1
        Me.Button33.TabStop = False
        Me.Button33.Text = "Değiştir"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(708, 257)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(52, 23)
        Me.Button30.TabIndex = 1
        Me.Button30.TabStop = False
        Me.Button30.Text = "Değiştir"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(708, 231)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(52, 23)
        Me.Button27.TabIndex = 1
        Me.Button27.TabStop = False
        Me.Button27.Text = "Değiştir"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(708, 205)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(52, 23)
        Me.Button24.TabIndex = 1
        Me.Button24.TabStop = False
        Me.Button24.Text = "Değiştir"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(708, 179)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(52, 23)
        Me.Button21.TabIndex = 1
        Me.Button21.TabStop = False
        Me.Button21.Text = "Değiştir"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(708, 153)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(52, 23)
        Me.Button18.TabIndex = 1
        Me.Button18.TabStop = False
        Me.Button18.Text = "Değiştir"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(708, 127)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(52, 23)
        Me.Button15.TabIndex = 1
        Me.Button15.TabStop = False
        Me.Button15.Text = "Değiştir"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(708, 101)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(52, 23)
        Me.Button12.TabIndex = 1
        Me.Button12.TabStop = False
        Me.Button12.Text = "Değiştir"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(708, 75)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(52, 23)
        Me.Button9.TabIndex = 1
        Me.Button9.TabStop = False
        Me.Button9.Text = "Değiştir"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(708, 49)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(52, 23)
        Me.Button6.TabIndex = 1
        Me.Button6.TabStop = False
        Me.Button6.Text = "Değiştir"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(708, 23)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(52, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.TabStop = False
        Me.Button3.Text = "Değiştir"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button44.Location = New System.Drawing.Point(414, 393)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(52, 23)
        Me.Button44.TabIndex = 1
        Me.Button44.TabStop = False
        Me.Button44.Text = "Değiştir"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button41.Location = New System.Drawing.Point(414, 367)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(52, 23)
        Me.Button41.TabIndex = 1
        Me.Button41.TabStop = False
        Me.Button41.Text = "Değiştir"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button38.Location = New System.Drawing.Point(414, 341)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(52, 23)
        Me.Button38.TabIndex = 1
        Me.Button38.TabStop = False
        Me.Button38.Text = "Değiştir"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button35.Location = New System.Drawing.Point(414, 315)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(52, 23)
        Me.Button35.TabIndex = 1
        Me.Button35.TabStop = False
        Me.Button35.Text = "Değiştir"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button32.Location = New System.Drawing.Point(414, 289)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(52, 23)
        Me.Button32.TabIndex = 1
        Me.Button32.TabStop = False
        Me.Button32.Text = "Değiştir"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button29.Location = New System.Drawing.Point(414, 263)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(52, 23)
        Me.Button29.TabIndex = 1
        Me.Button29.TabStop = False
        Me.Button29.Text = "Değiştir"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button26.Location = New System.Drawing.Point(414, 237)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(52, 23)
        Me.Button26.TabIndex = 1
        Me.Button26.TabStop = False
        Me.Button26.Text = "Değiştir"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button23.Location = New System.Drawing.Point(414, 211)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(52, 23)
        Me.Button23.TabIndex = 1
        Me.Button23.TabStop = False
        Me.Button23.Text = "Değiştir"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button20.Location = New System.Drawing.Point(414, 185)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(52, 23)
        Me.Button20.TabIndex = 1
        Me.Button20.TabStop = False
        Me.Button20.Text = "Değiştir"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button17.Location = New System.Drawing.Point(414, 159)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(52, 23)
        Me.Button17.TabIndex = 1
        Me.Button17.TabStop = False
        Me.Button17.Text = "Değiştir"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button14.Location = New System.Drawing.Point(414, 133)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(52, 23)
        Me.Button14.TabIndex = 1
        Me.Button14.TabStop = False
        Me.Button14.Text = "Değiştir"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button11.Location = New System.Drawing.Point(414, 107)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(52, 23)
        Me.Button11.TabIndex = 1
        Me.Button11.TabStop = False
        Me.Button11.Text = "Değiştir"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button8.Location = New System.Drawing.Point(414, 81)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(52, 23)
        Me.Button8.TabIndex = 1
        Me.Button8.TabStop = False
        Me.Button8.Text = "Değiştir"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button5.Location = New System.Drawing.Point(414, 55)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(52, 23)
        Me.Button5.TabIndex = 1
        Me.Button5.TabStop = False
        Me.Button5.Text = "Değiştir"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Location = New System.Drawing.Point(414, 29)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(52, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.TabStop = False
        Me.Button2.Text = "Değiştir"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button43.Location = New System.Drawing.Point(221, 393)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(52, 23)
        Me.Button43.TabIndex = 1
        Me.Button43.TabStop = False
        Me.Button43.Text = "Değiştir"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button40.Location = New System.Drawing.Point(221, 367)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(52, 23)
        Me.Button40.TabIndex = 1
        Me.Button40.TabStop = False
        Me.Button40.Text = "Değiştir"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button37.Location = New System.Drawing.Point(221, 341)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(52, 23)
        Me.Button37.TabIndex = 1
        Me.Button37.TabStop = False
        Me.Button37.Text = "Değiştir"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button34.Location = New System.Drawing.Point(221, 315)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(52, 23)
        Me.Button34.TabIndex = 1
        Me.Button34.TabStop = False
        Me.Button34.Text = "Değiştir"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button31.Location = New System.Drawing.Point(221, 289)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(52, 23)
        Me.Button31.TabIndex = 1
        Me.Button31.TabStop = False
        Me.Button31.Text = "Değiştir"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button28.Location = New System.Drawing.Point(221, 263)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(52, 23)
        Me.Button28.TabIndex = 1
        Me.Button28.TabStop = False
        Me.Button28.Text = "Değiştir"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button25.Location = New System.Drawing.Point(221, 237)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(52, 23)
        Me.Button25.TabIndex = 1
        Me.Button25.TabStop = False
        Me.Button25.Text = "Değiştir"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button22.Location = New System.Drawing.Point(221, 211)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(52, 23)
        Me.Button22.TabIndex = 1
        Me.Button22.TabStop = False
        Me.Button22.Text = "Değiştir"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button19.Location = New System.Drawing.Point(221, 185)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(52, 23)
        Me.Button19.TabIndex = 1
        Me.Button19.TabStop = False
        Me.Button19.Text = "Değiştir"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button16.Location = New System.Drawing.Point(221, 159)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(52, 23)
        Me.Button16.TabIndex = 1
        Me.Button16.TabStop = False
        Me.Button16.Text = "Değiştir"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button13.Location = New System.Drawing.Point(221, 133)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(52, 23)
        Me.Button13.TabIndex = 1
        Me.Button13.TabStop = False
        Me.Button13.Text = "Değiştir"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button10.Location = New System.Drawing.Point(221, 107)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(52, 23)
        Me.Button10.TabIndex = 1
        Me.Button10.TabStop = False
        Me.Button10.Text = "Değiştir"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button7.Location = New System.Drawing.Point(221, 81)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(52, 23)
        Me.Button7.TabIndex = 1
        Me.Button7.TabStop = False
        Me.Button7.Text = "Değiştir"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button4.Location = New System.Drawing.Point(221, 55)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(52, 23)
        Me.Button4.TabIndex = 1
        Me.Button4.TabStop = False
        Me.Button4.Text = "Değiştir"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.White
        Me.TextBox45.Location = New System.Drawing.Point(474, 394)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(132, 20)
        Me.TextBox45.TabIndex = 0
        Me.TextBox45.TabStop = False
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.White
        Me.TextBox42.Location = New System.Drawing.Point(474, 368)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(132, 20)
        Me.TextBox42.TabIndex = 0
        Me.TextBox42.TabStop = False
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.White
        Me.TextBox39.Location = New System.Drawing.Point(474, 342)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(132, 20)
        Me.TextBox39.TabIndex = 0
        Me.TextBox39.TabStop = False
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.White
        Me.TextBox36.Location = New System.Drawing.Point(474, 316)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(132, 20)
        Me.TextBox36.TabIndex = 0
        Me.TextBox36.TabStop = False
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.White
        Me.TextBox33.Location = New System.Drawing.Point(474, 290)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(132, 20)
        Me.TextBox33.TabIndex = 0
        Me.TextBox33.TabStop = False
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.White
        Me.TextBox30.Location = New System.Drawing.Point(474, 264)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(132, 20)
        Me.TextBox30.TabIndex = 0
        Me.TextBox30.TabStop = False
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.White
        Me.TextBox27.Location = New System.Drawing.Point(474, 238)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(132, 20)
        Me.TextBox27.TabIndex = 0
        Me.TextBox27.TabStop = False
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.White
        Me.TextBox24.Location = New System.Drawing.Point(474, 212)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(132, 20)
        Me.TextBox24.TabIndex = 0
        Me.TextBox24.TabStop = False
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.White
        Me.TextBox21.Location = New System.Drawing.Point(474, 186)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(132, 20)
        Me.TextBox21.TabIndex = 0
        Me.TextBox21.TabStop = False
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.White
        Me.TextBox18.Location = New System.Drawing.Point(474, 160)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(132, 20)
        Me.TextBox18.TabIndex = 0
        Me.TextBox18.TabStop = False
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.White
        Me.TextBox15.Location = New System.Drawing.Point(474, 134)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(132, 20)
        Me.TextBox15.TabIndex = 0
        Me.TextBox15.TabStop = False
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.White
        Me.TextBox12.Location = New System.Drawing.Point(474, 108)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(132, 20)
        Me.TextBox12.TabIndex = 0
        Me.TextBox12.TabStop = False
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Location = New System.Drawing.Point(474, 82)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(132, 20)
        Me.TextBox9.TabIndex = 0
        Me.TextBox9.TabStop = False
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.Location = New System.Drawing.Point(474, 56)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(132, 20)
        Me.TextBox6.TabIndex = 0
        Me.TextBox6.TabStop = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Location = New System.Drawing.Point(221, 29)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.TabStop = False
        Me.Button1.Text = "Değiştir"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.White
        Me.TextBox44.Location = New System.Drawing.Point(281, 394)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(132, 20)
        Me.TextBox44.TabIndex = 0
        Me.TextBox44.TabStop = False
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.White
        Me.TextBox41.Location = New System.Drawing.Point(281, 368)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(132, 20)
        Me.TextBox41.TabIndex = 0
        Me.TextBox41.TabStop = False
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.White
        Me.TextBox38.Location = New System.Drawing.Point(281, 342)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(132, 20)
        Me.TextBox38.TabIndex = 0
        Me.TextBox38.TabStop = False
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.White
        Me.TextBox35.Location = New System.Drawing.Point(281, 316)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(132, 20)
        Me.TextBox35.TabIndex = 0
        Me.TextBox35.TabStop = False
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.White
        Me.TextBox32.Location = New System.Drawing.Point(281, 290)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(132, 20)
        Me.TextBox32.TabIndex = 0
        Me.TextBox32.TabStop = False
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.Location = New System.Drawing.Point(281, 264)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(132, 20)
        Me.TextBox29.TabIndex = 0
        Me.TextBox29.TabStop = False
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.White
        Me.TextBox26.Location = New System.Drawing.Point(281, 238)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(132, 20)
        Me.TextBox26.TabIndex = 0
        Me.TextBox26.TabStop = False
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.White
        Me.TextBox23.Location = New System.Drawing.Point(281, 212)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(132, 20)
        Me.TextBox23.TabIndex = 0
        Me.TextBox23.TabStop = False
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.White
        Me.TextBox20.Location = New System.Drawing.Point(281, 186)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(132, 20)
        Me.TextBox20.TabIndex = 0
        Me.TextBox20.TabStop = False
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.White
        Me.TextBox17.Location = New System.Drawing.Point(281, 160)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(132, 20)
        Me.TextBox17.TabIndex = 0
        Me.TextBox17.TabStop = False
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.Location = New System.Drawing.Point(281, 134)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(132, 20)
        Me.TextBox14.TabIndex = 0
        Me.TextBox14.TabStop = False
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.White
        Me.TextBox11.Location = New System.Drawing.Point(281, 108)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(132, 20)
        Me.TextBox11.TabIndex = 0
        Me.TextBox11.TabStop = False
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.Location = New System.Drawing.Point(281, 82)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(132, 20)
        Me.TextBox8.TabIndex = 0
        Me.TextBox8.TabStop = False
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(281, 56)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(132, 20)
        Me.TextBox5.TabIndex = 0
        Me.TextBox5.TabStop = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(474, 30)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(132, 20)
        Me.TextBox3.TabIndex = 0
        Me.TextBox3.TabStop = False
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.White
        Me.TextBox43.Location = New System.Drawing.Point(88, 394)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(132, 20)
        Me.TextBox43.TabIndex = 0
        Me.TextBox43.TabStop = False
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.White
        Me.TextBox40.Location = New System.Drawing.Point(88, 368)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(132, 20)
        Me.TextBox40.TabIndex = 0
        Me.TextBox40.TabStop = False
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.White
        Me.TextBox37.Location = New System.Drawing.Point(88, 342)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(132, 20)
        Me.TextBox37.TabIndex = 0
        Me.TextBox37.TabStop = False
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.White
        Me.TextBox34.Location = New System.Drawing.Point(88, 316)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(132, 20)
        Me.TextBox34.TabIndex = 0
        Me.TextBox34.TabStop = False
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.White
        Me.TextBox31.Location = New System.Drawing.Point(88, 290)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(132, 20)
        Me.TextBox31.TabIndex = 0
        Me.TextBox31.TabStop = False
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.White
        Me.TextBox28.Location = New System.Drawing.Point(88, 264)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(132, 20)
        Me.TextBox28.TabIndex = 0
        Me.TextBox28.TabStop = False
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.White
        Me.TextBox25.Location = New System.Drawing.Point(88, 238)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(132, 20)
        Me.TextBox25.TabIndex = 0
        Me.TextBox25.TabStop = False
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.White
        Me.TextBox22.Location = New System.Drawing.Point(88, 212)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(132, 20)
        Me.TextBox22.TabIndex = 0
        Me.TextBox22.TabStop = False
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.White
        Me.TextBox19.Location = New System.Drawing.Point(88, 186)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(132, 20)
        Me.TextBox19.TabIndex = 0
        Me.TextBox19.TabStop = False
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.White
        Me.TextBox16.Location = New System.Drawing.Point(88, 160)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(132, 20)
        Me.TextBox16.TabIndex = 0
        Me.TextBox16.TabStop = False
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.White
        Me.TextBox13.Location = New System.Drawing.Point(88, 134)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(132, 20)
        Me.TextBox13.TabIndex = 0
        Me.TextBox13.TabStop = False
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.Location = New System.Drawing.Point(88, 108)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(132, 20)
        Me.TextBox10.TabIndex = 0
        Me.TextBox10.TabStop = False
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.Location = New System.Drawing.Point(88, 82)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(132, 20)
        Me.TextBox7.TabIndex = 0
        Me.TextBox7.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(88, 56)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(132, 20)
        Me.TextBox4.TabIndex = 0
        Me.TextBox4.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(281, 30)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(132, 20)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(88, 30)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(132, 20)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Checked = True
        Me.CheckBox76.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox76.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox76.ForeColor = System.Drawing.Color.Black
        Me.CheckBox76.Location = New System.Drawing.Point(474, 420)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox76.TabIndex = 29
        Me.CheckBox76.TabStop = False
        Me.CheckBox76.Text = "Tümüne Uygula"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(22, 398)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(47, 13)
        Me.Label22.TabIndex = 37
        Me.Label22.Text = "15. Ders"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(22, 372)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 13)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "14. Ders"
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Checked = True
        Me.CheckBox77.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox77.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox77.ForeColor = System.Drawing.Color.Black
        Me.CheckBox77.Location = New System.Drawing.Point(281, 420)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox77.TabIndex = 28
        Me.CheckBox77.TabStop = False
        Me.CheckBox77.Text = "Tümüne Uygula"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(22, 346)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(47, 13)
        Me.Label24.TabIndex = 35
        Me.Label24.Text = "13. Ders"
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Checked = True
        Me.CheckBox78.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox78.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox78.ForeColor = System.Drawing.Color.Black
        Me.CheckBox78.Location = New System.Drawing.Point(88, 420)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(100, 17)
        Me.CheckBox78.TabIndex = 27
        Me.CheckBox78.TabStop = False
        Me.CheckBox78.Text = "Tümüne Uygula"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(22, 320)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(47, 13)
        Me.Label25.TabIndex = 38
        Me.Label25.Text = "12. Ders"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(22, 294)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(47, 13)
        Me.Label26.TabIndex = 41
        Me.Label26.Text = "11. Ders"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(22, 268)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(47, 13)
        Me.Label27.TabIndex = 40
        Me.Label27.Text = "10. Ders"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(22, 242)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 13)
        Me.Label28.TabIndex = 39
        Me.Label28.Text = "09. Ders"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(22, 216)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 13)
        Me.Label29.TabIndex = 34
        Me.Label29.Text = "08. Ders"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(22, 190)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(47, 13)
        Me.Label30.TabIndex = 29
        Me.Label30.Text = "07. Ders"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(22, 164)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(47, 13)
        Me.Label31.TabIndex = 28
        Me.Label31.Text = "06. Ders"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(22, 138)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(47, 13)
        Me.Label32.TabIndex = 27
        Me.Label32.Text = "05. Ders"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(22, 112)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(47, 13)
        Me.Label33.TabIndex = 30
        Me.Label33.Text = "04. Ders"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(22, 86)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(47, 13)
        Me.Label34.TabIndex = 33
        Me.Label34.Text = "03. Ders"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(22, 60)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(47, 13)
        Me.Label35.TabIndex = 32
        Me.Label35.Text = "02. Ders"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(22, 34)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(47, 13)
        Me.Label36.TabIndex = 31
        Me.Label36.Text = "01. Ders"
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(744, 396)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(52, 23)
        Me.Button82.TabIndex = 1
        Me.Button82.TabStop = False
        Me.Button82.Text = "Değiştir"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(744, 370)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(52, 23)
        Me.Button83.TabIndex = 1
        Me.Button83.TabStop = False
        Me.Button83.Text = "Değiştir"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Button84
        '
        Me.Button84.Location = New System.Drawing.Point(744, 344)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(52, 23)
        Me.Button84.TabIndex = 1
        Me.Button84.TabStop = False
        Me.Button84.Text = "Değiştir"
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.Location = New System.Drawing.Point(744, 318)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(52, 23)
        Me.Button85.TabIndex = 1
        Me.Button85.TabStop = False
        Me.Button85.Text = "Değiştir"
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.Location = New System.Drawing.Point(744, 292)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(52, 23)
        Me.Button86.TabIndex = 1
        Me.Button86.TabStop = False
        Me.Button86.Text = "Değiştir"
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button87
        '
        Me.Button87.Location = New System.Drawing.Point(744, 266)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(52, 23)
        Me.Button87.TabIndex = 1
        Me.Button87.TabStop = False
        Me.Button87.Text = "Değiştir"
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.Location = New System.Drawing.Point(744, 240)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(52, 23)
        Me.Button88.TabIndex = 1
        Me.Button88.TabStop = False
        Me.Button88.Text = "Değiştir"
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(744, 214)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(52, 23)
        Me.Button89.TabIndex = 1
        Me.Button89.TabStop = False
        Me.Button89.Text = "Değiştir"
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(744, 188)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(52, 23)
        Me.Button90.TabIndex = 1
        Me.Button90.TabStop = False
        Me.Button90.Text = "Değiştir"
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(744, 162)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(52, 23)
        Me.Button91.TabIndex = 1
        Me.Button91.TabStop = False
        Me.Button91.Text = "Değiştir"
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Button92
        '
        Me.Button92.Location = New System.Drawing.Point(744, 136)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(52, 23)
        Me.Button92.TabIndex = 1
        Me.Button92.TabStop = False
        Me.Button92.Text = "Değiştir"
        Me.Button92.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(744, 110)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(52, 23)
        Me.Button93.TabIndex = 1
        Me.Button93.TabStop = False
        Me.Button93.Text = "Değiştir"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button94
        '
        Me.Button94.Location = New System.Drawing.Point(744, 84)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(52, 23)
        Me.Button94.TabIndex = 1
        Me.Button94.TabStop = False
        Me.Button94.Text = "Değiştir"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Location = New System.Drawing.Point(744, 58)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(52, 23)
        Me.Button95.TabIndex = 1
        Me.Button95.TabStop = False
        Me.Button95.Text = "Değiştir"
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Location = New System.Drawing.Point(744, 32)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(52, 23)
        Me.Button96.TabIndex = 1
        Me.Button96.TabStop = False
        Me.Button96.Text = "Değiştir"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button106
        '
        Me.Button106.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button106.Location = New System.Drawing.Point(414, 393)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(52, 23)
        Me.Button106.TabIndex = 1
        Me.Button106.TabStop = False
        Me.Button106.Text = "Değiştir"
        Me.Button106.UseVisualStyleBackColor = True
        '
        'Button107
        '
        Me.Button107.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button107.Location = New System.Drawing.Point(414, 367)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(52, 23)
        Me.Button107.TabIndex = 1
        Me.Button107.TabStop = False
        Me.Button107.Text = "Değiştir"
        Me.Button107.UseVisualStyleBackColor = True
        '
        'Button108
        '
        Me.Button108.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button108.Location = New System.Drawing.Point(414, 341)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(52, 23)
        Me.Button108.TabIndex = 1
        Me.Button108.TabStop = False
        Me.Button108.Text = "Değiştir"
        Me.Button108.UseVisualStyleBackColor = True
        '
        'Button109
        '
        Me.Button109.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button109.Location = New System.Drawing.Point(414, 315)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(52, 23)
        Me.Button109.TabIndex = 1
        Me.Button109.TabStop = False
        Me.Button109.Text = "Değiştir"
        Me.Button109.UseVisualStyleBackColor = True
        '
        'Button110
        '
        Me.Button110.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button110.Location = New System.Drawing.Point(414, 289)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(52, 23)
        Me.Button110.TabIndex = 1
        Me.Button110.TabStop = False
        Me.Button110.Text = "Değiştir"
        Me.Button110.UseVisualStyleBackColor = True
        '
        'Button111
        '
        Me.Button111.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button111.Location = New System.Drawing.Point(414, 263)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(52, 23)
        Me.Button111.TabIndex = 1
        Me.Button111.TabStop = False
        Me.Button111.Text = "Değiştir"
        Me.Button111.UseVisualStyleBackColor = True
        '
        'Button112
        '
        Me.Button112.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button112.Location = New System.Drawing.Point(414, 237)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(52, 23)
        Me.Button112.TabIndex = 1
        Me.Button112.TabStop = False
        Me.Button112.Text = "Değiştir"
        Me.Button112.UseVisualStyleBackColor = True
        '
        'Button113
        '
        Me.Button113.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button113.Location = New System.Drawing.Point(414, 211)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(52, 23)
        Me.Button113.TabIndex = 1
        Me.Button113.TabStop = False
        Me.Button113.Text = "Değiştir"
        Me.Button113.UseVisualStyleBackColor = True
        '
        'Button114
        '
        Me.Button114.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button114.Location = New System.Drawing.Point(414, 185)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(52, 23)
        Me.Button114.TabIndex = 1
        Me.Button114.TabStop = False
        Me.Button114.Text = "Değiştir"
        Me.Button114.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button115.Location = New System.Drawing.Point(414, 159)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(52, 23)
        Me.Button115.TabIndex = 1
        Me.Button115.TabStop = False
        Me.Button115.Text = "Değiştir"
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Button116
        '
        Me.Button116.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button116.Location = New System.Drawing.Point(414, 133)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(52, 23)
        Me.Button116.TabIndex = 1
        Me.Button116.TabStop = False
        Me.Button116.Text = "Değiştir"
        Me.Button116.UseVisualStyleBackColor = True
        '
        'Button117
        '
        Me.Button117.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button117.Location = New System.Drawing.Point(414, 107)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(52, 23)
        Me.Button117.TabIndex = 1
        Me.Button117.TabStop = False
        Me.Button117.Text = "Değiştir"
        Me.Button117.UseVisualStyleBackColor = True
        '
        'Button118
        '
        Me.Button118.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button118.Location = New System.Drawing.Point(414, 81)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(52, 23)
        Me.Button118.TabIndex = 1
        Me.Button118.TabStop = False
        Me.Button118.Text = "Değiştir"
        Me.Button118.UseVisualStyleBackColor = True
        '
        'Button119
        '
        Me.Button119.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button119.Location = New System.Drawing.Point(414, 55)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(52, 23)
        Me.Button119.TabIndex = 1
        Me.Button119.TabStop = False
        Me.Button119.Text = "Değiştir"
        Me.Button119.UseVisualStyleBackColor = True
        '
        'Button120
        '
        Me.Button120.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button120.Location = New System.Drawing.Point(414, 29)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(52, 23)
        Me.Button120.TabIndex = 1
        Me.Button120.TabStop = False
        Me.Button120.Text = "Değiştir"
        Me.Button120.UseVisualStyleBackColor = True
        '
        'Button130
        '
        Me.Button130.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button130.Location = New System.Drawing.Point(221, 393)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(52, 23)
        Me.Button130.TabIndex = 1
        Me.Button130.TabStop = False
        Me.Button130.Text = "Değiştir"
        Me.Button130.UseVisualStyleBackColor = True
        '
        'Button131
        '
        Me.Button131.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button131.Location = New System.Drawing.Point(221, 367)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(52, 23)
        Me.Button131.TabIndex = 1
        Me.Button131.TabStop = False
        Me.Button131.Text = "Değiştir"
        Me.Button131.UseVisualStyleBackColor = True
        '
        'Button132
        '
        Me.Button132.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button132.Location = New System.Drawing.Point(221, 341)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(52, 23)
        Me.Button132.TabIndex = 1
        Me.Button132.TabStop = False
        Me.Button132.Text = "Değiştir"
        Me.Button132.UseVisualStyleBackColor = True
        '
        'Button133
        '
        Me.Button133.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button133.Location = New System.Drawing.Point(221, 315)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(52, 23)
        Me.Button133.TabIndex = 1
        Me.Button133.TabStop = False
        Me.Button133.Text = "Değiştir"
        Me.Button133.UseVisualStyleBackColor = True
        '
        'Button134
        '
        Me.Button134.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button134.Location = New System.Drawing.Point(221, 289)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(52, 23)
        Me.Button134.TabIndex = 1
        Me.Button134.TabStop = False
        Me.Button134.Text = "Değiştir"
        Me.Button134.UseVisualStyleBackColor = True
        '
        'Button135
        '
        Me.Button135.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button135.Location = New System.Drawing.Point(221, 263)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(52, 23)
        Me.Button135.TabIndex = 1
        Me.Button135.TabStop = False
        Me.Button135.Text = "Değiştir"
        Me.Button135.UseVisualStyleBackColor = True
        '
        'Button136
        '
        Me.Button136.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button136.Location = New System.Drawing.Point(221, 237)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(52, 23)
        Me.Button136.TabIndex = 1
        Me.Button136.TabStop = False
        Me.Button136.Text = "Değiştir"
        Me.Button136.UseVisualStyleBackColor = True
        '
        'Button137
        '
        Me.Button137.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button137.Location = New System.Drawing.Point(221, 211)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(52, 23)
        Me.Button137.TabIndex = 1
        Me.Button137.TabStop = False
        Me.Button137.Text = "Değiştir"
        Me.Button137.UseVisualStyleBackColor = True
        '
        'Button138
        '
        Me.Button138.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button138.Location = New System.Drawing.Point(221, 185)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(52, 23)
        Me.Button138.TabIndex = 1
        Me.Button138.TabStop = False
        Me.Button138.Text = "Değiştir"
        Me.Button138.UseVisualStyleBackColor = True
        '
        'Button139
        '
        Me.Button139.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button139.Location = New System.Drawing.Point(221, 159)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(52, 23)
        Me.Button139.TabIndex = 1
        Me.Button139.TabStop = False
        Me.Button139.Text = "Değiştir"
        Me.Button139.UseVisualStyleBackColor = True
        '
        'Button140
        '
        Me.Button140.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button140.Location = New System.Drawing.Point(221, 133)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(52, 23)
        Me.Button140.TabIndex = 1
        Me.Button140.TabStop = False
        Me.Button140.Text = "Değiştir"
        Me.Button140.UseVisualStyleBackColor = True
        '
        'Button141
        '
        Me.Button141.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button141.Location = New System.Drawing.Point(221, 107)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(52, 23)
        Me.Button141.TabIndex = 1
        Me.Button141.TabStop = False
        Me.Button141.Text = "Değiştir"
        Me.Button141.UseVisualStyleBackColor = True
        '
        'Button142
        '
        Me.Button142.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button142.Location = New System.Drawing.Point(221, 81)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(52, 23)
        Me.Button142.TabIndex = 1
        Me.Button142.TabStop = False
        Me.Button142.Text = "Değiştir"
        Me.Button142.UseVisualStyleBackColor = True
        '
        'Button143
        '
        Me.Button143.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button143.Location = New System.Drawing.Point(221, 55)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(52, 23)
        Me.Button143.TabIndex = 1
        Me.Button143.TabStop = False
        Me.Button143.Text = "Değiştir"
        Me.Button143.UseVisualStyleBackColor = True
        '
        'TextBox82
        '
        Me.TextBox82.BackColor = System.Drawing.Color.White
        Me.TextBox82.Location = New System.Drawing.Point(474, 394)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.ReadOnly = True
        Me.TextBox82.Size = New System.Drawing.Size(132, 20)
        Me.TextBox82.TabIndex = 0
        Me.TextBox82.TabStop = False
        '
        'TextBox83
        '
        Me.TextBox83.BackColor = System.Drawing.Color.White
        Me.TextBox83.Location = New System.Drawing.Point(474, 368)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.ReadOnly = True
        Me.TextBox83.Size = New System.Drawing.Size(132, 20)
        Me.TextBox83.TabIndex = 0
        Me.TextBox83.TabStop = False
        '
        'TextBox84
        '
        Me.TextBox84.BackColor = System.Drawing.Color.White
        Me.TextBox84.Location = New System.Drawing.Point(474, 342)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.ReadOnly = True
        Me.TextBox84.Size = New System.Drawing.Size(132, 20)
        Me.TextBox84.TabIndex = 0
        Me.TextBox84.TabStop = False
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.Color.White
        Me.TextBox85.Location = New System.Drawing.Point(474, 316)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.ReadOnly = True
        Me.TextBox85.Size = New System.Drawing.Size(132, 20)
        Me.TextBox85.TabIndex = 0
        Me.TextBox85.TabStop = False
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.Color.White
        Me.TextBox86.Location = New System.Drawing.Point(474, 290)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.Size = New System.Drawing.Size(132, 20)
        Me.TextBox86.TabIndex = 0
        Me.TextBox86.TabStop = False
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.Color.White
        Me.TextBox87.Location = New System.Drawing.Point(474, 264)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.ReadOnly = True
        Me.TextBox87.Size = New System.Drawing.Size(132, 20)
        Me.TextBox87.TabIndex = 0
        Me.TextBox87.TabStop = False
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.Color.White
        Me.TextBox88.Location = New System.Drawing.Point(474, 238)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.ReadOnly = True
        Me.TextBox88.Size = New System.Drawing.Size(132, 20)
        Me.TextBox88.TabIndex = 0
        Me.TextBox88.TabStop = False
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.Color.White
        Me.TextBox89.Location = New System.Drawing.Point(474, 212)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.ReadOnly = True
        Me.TextBox89.Size = New System.Drawing.Size(132, 20)
        Me.TextBox89.TabIndex = 0
        Me.TextBox89.TabStop = False
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.Color.White
        Me.TextBox90.Location = New System.Drawing.Point(474, 186)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.ReadOnly = True
        Me.TextBox90.Size = New System.Drawing.Size(132, 20)
        Me.TextBox90.TabIndex = 0
        Me.TextBox90.TabStop = False
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.Color.White
        Me.TextBox91.Location = New System.Drawing.Point(474, 160)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.ReadOnly = True
        Me.TextBox91.Size = New System.Drawing.Size(132, 20)
        Me.TextBox91.TabIndex = 0
        Me.TextBox91.TabStop = False
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.Color.White
        Me.TextBox92.Location = New System.Drawing.Point(474, 134)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.Size = New System.Drawing.Size(132, 20)
        Me.TextBox92.TabIndex = 0
        Me.TextBox92.TabStop = False
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.Color.White
        Me.TextBox93.Location = New System.Drawing.Point(474, 108)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.ReadOnly = True
        Me.TextBox93.Size = New System.Drawing.Size(132, 20)
        Me.TextBox93.TabIndex = 0
        Me.TextBox93.TabStop = False
        '
        'TextBox94
        '
        Me.TextBox94.BackColor = System.Drawing.Color.White
        Me.TextBox94.Location = New System.Drawing.Point(474, 82)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.ReadOnly = True
        Me.TextBox94.Size = New System.Drawing.Size(132, 20)
        Me.TextBox94.TabIndex = 0
        Me.TextBox94.TabStop = False
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.Color.White
        Me.TextBox95.Location = New System.Drawing.Point(474, 56)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(132, 20)
        Me.TextBox95.TabIndex = 0
        Me.TextBox95.TabStop = False
        '
        'Button144
        '
        Me.Button144.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button144.Location = New System.Drawing.Point(221, 29)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(52, 23)
        Me.Button144.TabIndex = 1
        Me.Button144.TabStop = False
        Me.Button144.Text = "Değiştir"
        Me.Button144.UseVisualStyleBackColor = True
        '
        'TextBox105
        '
        Me.TextBox105.BackColor = System.Drawing.Color.White
        Me.TextBox105.Location = New System.Drawing.Point(281, 394)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.Size = New System.Drawing.Size(132, 20)
        Me.TextBox105.TabIndex = 0
        Me.TextBox105.TabStop = False
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.Color.White
        Me.TextBox106.Location = New System.Drawing.Point(281, 368)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(132, 20)
        Me.TextBox106.TabIndex = 0
        Me.TextBox106.TabStop = False
        '
        'TextBox107
        '
        Me.TextBox107.BackColor = System.Drawing.Color.White
        Me.TextBox107.Location = New System.Drawing.Point(281, 342)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.ReadOnly = True
        Me.TextBox107.Size = New System.Drawing.Size(132, 20)
        Me.TextBox107.TabIndex = 0
        Me.TextBox107.TabStop = False
        '
        'TextBox108
        '
        Me.TextBox108.BackColor = System.Drawing.Color.White
        Me.TextBox108.Location = New System.Drawing.Point(281, 316)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.ReadOnly = True
        Me.TextBox108.Size = New System.Drawing.Size(132, 20)
        Me.TextBox108.TabIndex = 0
        Me.TextBox108.TabStop = False
        '
        'TextBox109
        '
        Me.TextBox109.BackColor = System.Drawing.Color.White
        Me.TextBox109.Location = New System.Drawing.Point(281, 290)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.ReadOnly = True
        Me.TextBox109.Size = New System.Drawing.Size(132, 20)
        Me.TextBox109.TabIndex = 0
        Me.TextBox109.TabStop = False
        '
        'TextBox110
        '
        Me.TextBox110.BackColor = System.Drawing.Color.White
        Me.TextBox110.Location = New System.Drawing.Point(281, 264)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.ReadOnly = True
        Me.TextBox110.Size = New System.Drawing.Size(132, 20)
        Me.TextBox110.TabIndex = 0
        Me.TextBox110.TabStop = False
        '
        'TextBox111
        '
        Me.TextBox111.BackColor = System.Drawing.Color.White
        Me.TextBox111.Location = New System.Drawing.Point(281, 238)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.ReadOnly = True
        Me.TextBox111.Size = New System.Drawing.Size(132, 20)
        Me.TextBox111.TabIndex = 0
        Me.TextBox111.TabStop = False
        '
        'TextBox112
        '
        Me.TextBox112.BackColor = System.Drawing.Color.White
        Me.TextBox112.Location = New System.Drawing.Point(281, 212)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Size = New System.Drawing.Size(132, 20)
        Me.TextBox112.TabIndex = 0
        Me.TextBox112.TabStop = False
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.White
        Me.TextBox113.Location = New System.Drawing.Point(281, 186)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.ReadOnly = True
        Me.TextBox113.Size = New System.Drawing.Size(132, 20)
        Me.TextBox113.TabIndex = 0
        Me.TextBox113.TabStop = False
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.White
        Me.TextBox114.Location = New System.Drawing.Point(281, 160)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.ReadOnly = True
        Me.TextBox114.Size = New System.Drawing.Size(132, 20)
        Me.TextBox114.TabIndex = 0
        Me.TextBox114.TabStop = False
        '
        'TextBox115
        '
        Me.TextBox115.BackColor = System.Drawing.Color.White
        Me.TextBox115.Location = New System.Drawing.Point(281, 134)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.ReadOnly = True
        Me.TextBox115.Size = New System.Drawing.Size(132, 20)
        Me.TextBox115.TabIndex = 0
        Me.TextBox115.TabStop = False
        '
        'TextBox116
        '
        Me.TextBox116.BackColor = System.Drawing.Color.White
        Me.TextBox116.Location = New System.Drawing.Point(281, 108)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.ReadOnly = True
        Me.TextBox116.Size = New System.Drawing.Size(132, 20)
        Me.TextBox116.TabIndex = 0
        Me.TextBox116.TabStop = False
        '
        'TextBox117
        '
        Me.TextBox117.BackColor = System.Drawing.Color.White
        Me.TextBox117.Location = New System.Drawing.Point(281, 82)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.ReadOnly = True
        Me.TextBox117.Size = New System.Drawing.Size(132, 20)
        Me.TextBox117.TabIndex = 0
        Me.TextBox117.TabStop = False
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.White
        Me.TextBox118.Location = New System.Drawing.Point(281, 56)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.ReadOnly = True
        Me.TextBox118.Size = New System.Drawing.Size(132, 20)
        Me.TextBox118.TabIndex = 0
        Me.TextBox118.TabStop = False
        '
        'TextBox119
        '
        Me.TextBox119.BackColor = System.Drawing.Color.White
        Me.TextBox119.Location = New System.Drawing.Point(474, 30)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.ReadOnly = True
        Me.TextBox119.Size = New System.Drawing.Size(132, 20)
        Me.TextBox119.TabIndex = 0
        Me.TextBox119.TabStop = False
        '
        'TextBox129
        '
        Me.TextBox129.BackColor = System.Drawing.Color.White
        Me.TextBox129.Location = New System.Drawing.Point(88, 394)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.ReadOnly = True
        Me.TextBox129.Size = New System.Drawing.Size(132, 20)
        Me.TextBox129.TabIndex = 0
        Me.TextBox129.TabStop = False
        '
        'TextBox130
        '
        Me.TextBox130.BackColor = System.Drawing.Color.White
        Me.TextBox130.Location = New System.Drawing.Point(88, 368)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.ReadOnly = True
        Me.TextBox130.Size = New System.Drawing.Size(132, 20)
        Me.TextBox130.TabIndex = 0
        Me.TextBox130.TabStop = False
        '
        'TextBox131
        '
        Me.TextBox131.BackColor = System.Drawing.Color.White
        Me.TextBox131.Location = New System.Drawing.Point(88, 342)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.ReadOnly = True
        Me.TextBox131.Size = New System.Drawing.Size(132, 20)
        Me.TextBox131.TabIndex = 0
        Me.TextBox131.TabStop = False
        '
        'TextBox132
        '
        Me.TextBox132.BackColor = System.Drawing.Color.White
        Me.TextBox132.Location = New System.Drawing.Point(88, 316)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.ReadOnly = True
        Me.TextBox132.Size = New System.Drawing.Size(132, 20)
        Me.TextBox132.TabIndex = 0
        Me.TextBox132.TabStop = False
        '
        'TextBox133
        '
        Me.TextBox133.BackColor = System.Drawing.Color.White
        Me.TextBox133.Location = New System.Drawing.Point(88, 290)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.ReadOnly = True
        Me.TextBox133.Size = New System.Drawing.Size(132, 20)
        Me.TextBox133.TabIndex = 0
        Me.TextBox133.TabStop = False
        '
        'TextBox134
        '
        Me.TextBox134.BackColor = System.Drawing.Color.White
        Me.TextBox134.Location = New System.Drawing.Point(88, 264)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.ReadOnly = True
        Me.TextBox134.Size = New System.Drawing.Size(132, 20)
        Me.TextBox134.TabIndex = 0
        Me.TextBox134.TabStop = False
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.Color.White
        Me.TextBox135.Location = New System.Drawing.Point(88, 238)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.ReadOnly = True
        Me.TextBox135.Size = New System.Drawing.Size(132, 20)
        Me.TextBox135.TabIndex = 0
        Me.TextBox135.TabStop = False
        '
        'TextBox136
        '
        Me.TextBox136.BackColor = System.Drawing.Color.White
        Me.TextBox136.Location = New System.Drawing.Point(88, 212)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.ReadOnly = True
        Me.TextBox136.Size = New System.Drawing.Size(132, 20)
        Me.TextBox136.TabIndex = 0
        Me.TextBox136.TabStop = False
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.Color.White
        Me.TextBox137.Location = New System.Drawing.Point(88, 186)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.ReadOnly = True
        Me.TextBox137.Size = New System.Drawing.Size(132, 20)
        Me.TextBox137.TabIndex = 0
        Me.TextBox137.TabStop = False
        '
        'TextBox138
        '
        Me.TextBox138.BackColor = System.Drawing.Color.White
        Me.TextBox138.Location = New System.Drawing.Point(88, 160)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.ReadOnly = True
        Me.TextBox138.Size = New System.Drawing.Size(132, 20)
        Me.TextBox138.TabIndex = 0
        Me.TextBox138.TabStop = False
        '
        'TextBox139
        '
        Me.TextBox139.BackColor = System.Drawing.Color.White
        Me.TextBox139.Location = New System.Drawing.Point(88, 134)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.ReadOnly = True
        Me.TextBox139.Size = New System.Drawing.Size(132, 20)
        Me.TextBox139.TabIndex = 0
        Me.TextBox139.TabStop = False
        '
        'TextBox140
        '
        Me.TextBox140.BackColor = System.Drawing.Color.White
        Me.TextBox140.Location = New System.Drawing.Point(88, 108)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.ReadOnly = True
        Me.TextBox140.Size = New System.Drawing.Size(132, 20)
        Me.TextBox140.TabIndex = 0
        Me.TextBox140.TabStop = False
        '
        'TextBox141
        '
        Me.TextBox141.BackColor = System.Drawing.Color.White
        Me.TextBox141.Location = New System.Drawing.Point(88, 82)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.ReadOnly = True
        Me.TextBox141.Size = New System.Drawing.Size(132, 20)
        Me.TextBox141.TabIndex = 0
        Me.TextBox141.TabStop = False
        '
        'TextBox142
        '
        Me.TextBox142.BackColor = System.Drawing.Color.White
        Me.TextBox142.Location = New System.Drawing.Point(88, 56)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.ReadOnly = True
        Me.TextBox142.Size = New System.Drawing.Size(132, 20)
        Me.TextBox142.TabIndex = 0
        Me.TextBox142.TabStop = False
        '
        'TextBox143
        '
        Me.TextBox143.BackColor = System.Drawing.Color.White
        Me.TextBox143.Location = New System.Drawing.Point(281, 30)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.ReadOnly = True
        Me.TextBox143.Size = New System.Drawing.Size(132, 20)
        Me.TextBox143.TabIndex = 0
        Me.TextBox143.TabStop = False
        '
        'TextBox144
        '
        Me.TextBox144.BackColor = System.Drawing.Color.White
        Me.TextBox144.Location = New System.Drawing.Point(88, 30)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.ReadOnly = True
        Me.TextBox144.Size = New System.Drawing.Size(132, 20)
        Me.TextBox144.TabIndex = 0
        Me.TextBox144.TabStop = False
        '
        'OflZil
        '
        Me.OflZil.FileName = "Müzik Seç"
        Me.OflZil.Filter = "Müzik Dosyaları|*.mp3;*.wma;*.wav"
        Me.OflZil.Title = "Müzik Seç"
        '
        'PnlSabahAnons
        '
        Me.PnlSabahAnons.Controls.Add(Me.Button81)
        Me.PnlSabahAnons.Controls.Add(Me.Button97)
        Me.PnlSabahAnons.Controls.Add(Me.Button98)
        Me.PnlSabahAnons.Controls.Add(Me.Label38)
        Me.PnlSabahAnons.Controls.Add(Me.Label37)
        Me.PnlSabahAnons.Controls.Add(Me.Label6)
        Me.PnlSabahAnons.Controls.Add(Me.Button48)
        Me.PnlSabahAnons.Controls.Add(Me.Button49)
        Me.PnlSabahAnons.Controls.Add(Me.Button50)
        Me.PnlSabahAnons.Controls.Add(Me.Button51)
        Me.PnlSabahAnons.Controls.Add(Me.Button52)
        Me.PnlSabahAnons.Controls.Add(Me.Button53)
        Me.PnlSabahAnons.Controls.Add(Me.Button54)
        Me.PnlSabahAnons.Controls.Add(Me.Button55)
        Me.PnlSabahAnons.Controls.Add(Me.Button56)
        Me.PnlSabahAnons.Controls.Add(Me.Button57)
        Me.PnlSabahAnons.Controls.Add(Me.Button58)
        Me.PnlSabahAnons.Controls.Add(Me.Button59)
        Me.PnlSabahAnons.Controls.Add(Me.Button60)
        Me.PnlSabahAnons.Controls.Add(Me.Button61)
        Me.PnlSabahAnons.Controls.Add(Me.Button62)
        Me.PnlSabahAnons.Controls.Add(Me.CheckBox75)
        Me.PnlSabahAnons.Controls.Add(Me.Label1)
        Me.PnlSabahAnons.Controls.Add(Me.BtnGeri)
        Me.PnlSabahAnons.Controls.Add(Me.CheckBox74)
        Me.PnlSabahAnons.Controls.Add(Me.BtnIleri)
        Me.PnlSabahAnons.Controls.Add(Me.CheckBox73)
        Me.PnlSabahAnons.Controls.Add(Me.Label19)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox1)
        Me.PnlSabahAnons.Controls.Add(Me.Label18)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox2)
        Me.PnlSabahAnons.Controls.Add(Me.Label17)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox4)
        Me.PnlSabahAnons.Controls.Add(Me.Label16)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox7)
        Me.PnlSabahAnons.Controls.Add(Me.Label15)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox10)
        Me.PnlSabahAnons.Controls.Add(Me.Label14)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox13)
        Me.PnlSabahAnons.Controls.Add(Me.Label13)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox16)
        Me.PnlSabahAnons.Controls.Add(Me.Label12)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox19)
        Me.PnlSabahAnons.Controls.Add(Me.Label11)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox22)
        Me.PnlSabahAnons.Controls.Add(Me.Label10)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox25)
        Me.PnlSabahAnons.Controls.Add(Me.Label9)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox28)
        Me.PnlSabahAnons.Controls.Add(Me.Label8)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox31)
        Me.PnlSabahAnons.Controls.Add(Me.Label7)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox34)
        Me.PnlSabahAnons.Controls.Add(Me.Button45)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox37)
        Me.PnlSabahAnons.Controls.Add(Me.Button42)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox40)
        Me.PnlSabahAnons.Controls.Add(Me.Button39)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox43)
        Me.PnlSabahAnons.Controls.Add(Me.Button36)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox3)
        Me.PnlSabahAnons.Controls.Add(Me.Button33)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox5)
        Me.PnlSabahAnons.Controls.Add(Me.Button30)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox8)
        Me.PnlSabahAnons.Controls.Add(Me.Button27)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox11)
        Me.PnlSabahAnons.Controls.Add(Me.Button24)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox14)
        Me.PnlSabahAnons.Controls.Add(Me.Button21)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox17)
        Me.PnlSabahAnons.Controls.Add(Me.Button18)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox20)
        Me.PnlSabahAnons.Controls.Add(Me.Button15)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox23)
        Me.PnlSabahAnons.Controls.Add(Me.Button12)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox26)
        Me.PnlSabahAnons.Controls.Add(Me.Button9)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox29)
        Me.PnlSabahAnons.Controls.Add(Me.Button6)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox32)
        Me.PnlSabahAnons.Controls.Add(Me.Button3)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox35)
        Me.PnlSabahAnons.Controls.Add(Me.Button44)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox38)
        Me.PnlSabahAnons.Controls.Add(Me.Button41)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox41)
        Me.PnlSabahAnons.Controls.Add(Me.Button38)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox44)
        Me.PnlSabahAnons.Controls.Add(Me.Button35)
        Me.PnlSabahAnons.Controls.Add(Me.Button1)
        Me.PnlSabahAnons.Controls.Add(Me.Button32)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox6)
        Me.PnlSabahAnons.Controls.Add(Me.Button29)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox9)
        Me.PnlSabahAnons.Controls.Add(Me.Button26)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox12)
        Me.PnlSabahAnons.Controls.Add(Me.Button23)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox15)
        Me.PnlSabahAnons.Controls.Add(Me.Button20)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox18)
        Me.PnlSabahAnons.Controls.Add(Me.Button17)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox21)
        Me.PnlSabahAnons.Controls.Add(Me.Button14)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox24)
        Me.PnlSabahAnons.Controls.Add(Me.Button11)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox27)
        Me.PnlSabahAnons.Controls.Add(Me.Button8)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox30)
        Me.PnlSabahAnons.Controls.Add(Me.Button5)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox33)
        Me.PnlSabahAnons.Controls.Add(Me.Button2)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox36)
        Me.PnlSabahAnons.Controls.Add(Me.Button43)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox39)
        Me.PnlSabahAnons.Controls.Add(Me.Button40)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox42)
        Me.PnlSabahAnons.Controls.Add(Me.Button37)
        Me.PnlSabahAnons.Controls.Add(Me.TextBox45)
        Me.PnlSabahAnons.Controls.Add(Me.Button34)
        Me.PnlSabahAnons.Controls.Add(Me.Button4)
        Me.PnlSabahAnons.Controls.Add(Me.Button31)
        Me.PnlSabahAnons.Controls.Add(Me.Button7)
        Me.PnlSabahAnons.Controls.Add(Me.Button28)
        Me.PnlSabahAnons.Controls.Add(Me.Button10)
        Me.PnlSabahAnons.Controls.Add(Me.Button25)
        Me.PnlSabahAnons.Controls.Add(Me.Button13)
        Me.PnlSabahAnons.Controls.Add(Me.Button22)
        Me.PnlSabahAnons.Controls.Add(Me.Button16)
        Me.PnlSabahAnons.Controls.Add(Me.Button19)
        Me.PnlSabahAnons.Controls.Add(Me.Label21)
        Me.PnlSabahAnons.Controls.Add(Me.Label20)
        Me.PnlSabahAnons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlSabahAnons.Location = New System.Drawing.Point(0, 0)
        Me.PnlSabahAnons.Name = "PnlSabahAnons"
        Me.PnlSabahAnons.Size = New System.Drawing.Size(681, 469)
        Me.PnlSabahAnons.TabIndex = 3
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label38.Location = New System.Drawing.Point(474, 11)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(67, 13)
        Me.Label38.TabIndex = 656
        Me.Label38.Text = "Çıkış Anonsu"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label37.Location = New System.Drawing.Point(281, 11)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(94, 13)
        Me.Label37.TabIndex = 656
        Me.Label37.Text = "Öğretmen Anonsu"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(88, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 13)
        Me.Label6.TabIndex = 656
        Me.Label6.Text = "Öğrenci Anonsu"
        '
        'Button48
        '
        Me.Button48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button48.Location = New System.Drawing.Point(607, 393)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(52, 23)
        Me.Button48.TabIndex = 651
        Me.Button48.TabStop = False
        Me.Button48.Text = "Değiştir"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button49.Location = New System.Drawing.Point(607, 367)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(52, 23)
        Me.Button49.TabIndex = 650
        Me.Button49.TabStop = False
        Me.Button49.Text = "Değiştir"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button50.Location = New System.Drawing.Point(607, 341)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(52, 23)
        Me.Button50.TabIndex = 649
        Me.Button50.TabStop = False
        Me.Button50.Text = "Değiştir"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button51.Location = New System.Drawing.Point(607, 315)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(52, 23)
        Me.Button51.TabIndex = 652
        Me.Button51.TabStop = False
        Me.Button51.Text = "Değiştir"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button52.Location = New System.Drawing.Point(607, 289)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(52, 23)
        Me.Button52.TabIndex = 655
        Me.Button52.TabStop = False
        Me.Button52.Text = "Değiştir"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button53.Location = New System.Drawing.Point(607, 263)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(52, 23)
        Me.Button53.TabIndex = 654
        Me.Button53.TabStop = False
        Me.Button53.Text = "Değiştir"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button54.Location = New System.Drawing.Point(607, 237)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(52, 23)
        Me.Button54.TabIndex = 653
        Me.Button54.TabStop = False
        Me.Button54.Text = "Değiştir"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button55.Location = New System.Drawing.Point(607, 211)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(52, 23)
        Me.Button55.TabIndex = 648
        Me.Button55.TabStop = False
        Me.Button55.Text = "Değiştir"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button56.Location = New System.Drawing.Point(607, 185)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(52, 23)
        Me.Button56.TabIndex = 643
        Me.Button56.TabStop = False
        Me.Button56.Text = "Değiştir"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button57.Location = New System.Drawing.Point(607, 159)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(52, 23)
        Me.Button57.TabIndex = 642
        Me.Button57.TabStop = False
        Me.Button57.Text = "Değiştir"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button58.Location = New System.Drawing.Point(607, 133)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(52, 23)
        Me.Button58.TabIndex = 641
        Me.Button58.TabStop = False
        Me.Button58.Text = "Değiştir"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button59.Location = New System.Drawing.Point(607, 107)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(52, 23)
        Me.Button59.TabIndex = 644
        Me.Button59.TabStop = False
        Me.Button59.Text = "Değiştir"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button60.Location = New System.Drawing.Point(607, 81)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(52, 23)
        Me.Button60.TabIndex = 647
        Me.Button60.TabStop = False
        Me.Button60.Text = "Değiştir"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button61.Location = New System.Drawing.Point(607, 55)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(52, 23)
        Me.Button61.TabIndex = 646
        Me.Button61.TabStop = False
        Me.Button61.Text = "Değiştir"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button62.Location = New System.Drawing.Point(607, 29)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(52, 23)
        Me.Button62.TabIndex = 645
        Me.Button62.TabStop = False
        Me.Button62.Text = "Değiştir"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(96, 448)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(479, 16)
        Me.Label1.TabIndex = 622
        Me.Label1.Text = "Program Düzenle - Anons Yayınları Sabahcı"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnGeri
        '
        Me.BtnGeri.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BtnGeri.ForeColor = System.Drawing.Color.Black
        Me.BtnGeri.Location = New System.Drawing.Point(0, 445)
        Me.BtnGeri.Name = "BtnGeri"
        Me.BtnGeri.Size = New System.Drawing.Size(59, 23)
        Me.BtnGeri.TabIndex = 621
        Me.BtnGeri.TabStop = False
        Me.BtnGeri.Text = "Geri"
        Me.BtnGeri.UseVisualStyleBackColor = True
        '
        'BtnIleri
        '
        Me.BtnIleri.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BtnIleri.ForeColor = System.Drawing.Color.Black
        Me.BtnIleri.Location = New System.Drawing.Point(622, 445)
        Me.BtnIleri.Name = "BtnIleri"
        Me.BtnIleri.Size = New System.Drawing.Size(59, 23)
        Me.BtnIleri.TabIndex = 620
        Me.BtnIleri.TabStop = False
        Me.BtnIleri.Text = "İleri"
        Me.BtnIleri.UseVisualStyleBackColor = True
        '
        'PnlOglenAnons
        '
        Me.PnlOglenAnons.Controls.Add(Me.Button80)
        Me.PnlOglenAnons.Controls.Add(Me.Button79)
        Me.PnlOglenAnons.Controls.Add(Me.Button78)
        Me.PnlOglenAnons.Controls.Add(Me.Label5)
        Me.PnlOglenAnons.Controls.Add(Me.Label4)
        Me.PnlOglenAnons.Controls.Add(Me.Label3)
        Me.PnlOglenAnons.Controls.Add(Me.Button63)
        Me.PnlOglenAnons.Controls.Add(Me.Button64)
        Me.PnlOglenAnons.Controls.Add(Me.Button65)
        Me.PnlOglenAnons.Controls.Add(Me.Button66)
        Me.PnlOglenAnons.Controls.Add(Me.Button67)
        Me.PnlOglenAnons.Controls.Add(Me.Button68)
        Me.PnlOglenAnons.Controls.Add(Me.Button69)
        Me.PnlOglenAnons.Controls.Add(Me.Button70)
        Me.PnlOglenAnons.Controls.Add(Me.Button71)
        Me.PnlOglenAnons.Controls.Add(Me.Button72)
        Me.PnlOglenAnons.Controls.Add(Me.Button73)
        Me.PnlOglenAnons.Controls.Add(Me.Button74)
        Me.PnlOglenAnons.Controls.Add(Me.Button75)
        Me.PnlOglenAnons.Controls.Add(Me.Button76)
        Me.PnlOglenAnons.Controls.Add(Me.Button77)
        Me.PnlOglenAnons.Controls.Add(Me.CheckBox76)
        Me.PnlOglenAnons.Controls.Add(Me.Label2)
        Me.PnlOglenAnons.Controls.Add(Me.Label22)
        Me.PnlOglenAnons.Controls.Add(Me.Button46)
        Me.PnlOglenAnons.Controls.Add(Me.Label23)
        Me.PnlOglenAnons.Controls.Add(Me.Button47)
        Me.PnlOglenAnons.Controls.Add(Me.CheckBox77)
        Me.PnlOglenAnons.Controls.Add(Me.Label24)
        Me.PnlOglenAnons.Controls.Add(Me.CheckBox78)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox144)
        Me.PnlOglenAnons.Controls.Add(Me.Label25)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox143)
        Me.PnlOglenAnons.Controls.Add(Me.Label26)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox142)
        Me.PnlOglenAnons.Controls.Add(Me.Label27)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox141)
        Me.PnlOglenAnons.Controls.Add(Me.Label28)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox140)
        Me.PnlOglenAnons.Controls.Add(Me.Label29)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox139)
        Me.PnlOglenAnons.Controls.Add(Me.Label30)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox138)
        Me.PnlOglenAnons.Controls.Add(Me.Label31)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox137)
        Me.PnlOglenAnons.Controls.Add(Me.Label32)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox136)
        Me.PnlOglenAnons.Controls.Add(Me.Label33)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox135)
        Me.PnlOglenAnons.Controls.Add(Me.Label34)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox134)
        Me.PnlOglenAnons.Controls.Add(Me.Label35)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox133)
        Me.PnlOglenAnons.Controls.Add(Me.Label36)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox132)
        Me.PnlOglenAnons.Controls.Add(Me.Button82)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox131)
        Me.PnlOglenAnons.Controls.Add(Me.Button83)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox130)
        Me.PnlOglenAnons.Controls.Add(Me.Button84)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox129)
        Me.PnlOglenAnons.Controls.Add(Me.Button85)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox119)
        Me.PnlOglenAnons.Controls.Add(Me.Button86)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox118)
        Me.PnlOglenAnons.Controls.Add(Me.Button87)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox117)
        Me.PnlOglenAnons.Controls.Add(Me.Button88)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox116)
        Me.PnlOglenAnons.Controls.Add(Me.Button89)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox115)
        Me.PnlOglenAnons.Controls.Add(Me.Button90)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox114)
        Me.PnlOglenAnons.Controls.Add(Me.Button91)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox113)
        Me.PnlOglenAnons.Controls.Add(Me.Button92)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox112)
        Me.PnlOglenAnons.Controls.Add(Me.Button93)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox111)
        Me.PnlOglenAnons.Controls.Add(Me.Button94)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox110)
        Me.PnlOglenAnons.Controls.Add(Me.Button95)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox109)
        Me.PnlOglenAnons.Controls.Add(Me.Button96)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox108)
        Me.PnlOglenAnons.Controls.Add(Me.Button106)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox107)
        Me.PnlOglenAnons.Controls.Add(Me.Button107)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox106)
        Me.PnlOglenAnons.Controls.Add(Me.Button108)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox105)
        Me.PnlOglenAnons.Controls.Add(Me.Button109)
        Me.PnlOglenAnons.Controls.Add(Me.Button144)
        Me.PnlOglenAnons.Controls.Add(Me.Button110)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox95)
        Me.PnlOglenAnons.Controls.Add(Me.Button111)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox94)
        Me.PnlOglenAnons.Controls.Add(Me.Button112)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox93)
        Me.PnlOglenAnons.Controls.Add(Me.Button113)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox92)
        Me.PnlOglenAnons.Controls.Add(Me.Button114)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox91)
        Me.PnlOglenAnons.Controls.Add(Me.Button115)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox90)
        Me.PnlOglenAnons.Controls.Add(Me.Button116)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox89)
        Me.PnlOglenAnons.Controls.Add(Me.Button117)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox88)
        Me.PnlOglenAnons.Controls.Add(Me.Button118)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox87)
        Me.PnlOglenAnons.Controls.Add(Me.Button119)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox86)
        Me.PnlOglenAnons.Controls.Add(Me.Button120)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox85)
        Me.PnlOglenAnons.Controls.Add(Me.Button130)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox84)
        Me.PnlOglenAnons.Controls.Add(Me.Button131)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox83)
        Me.PnlOglenAnons.Controls.Add(Me.Button132)
        Me.PnlOglenAnons.Controls.Add(Me.TextBox82)
        Me.PnlOglenAnons.Controls.Add(Me.Button133)
        Me.PnlOglenAnons.Controls.Add(Me.Button143)
        Me.PnlOglenAnons.Controls.Add(Me.Button134)
        Me.PnlOglenAnons.Controls.Add(Me.Button142)
        Me.PnlOglenAnons.Controls.Add(Me.Button135)
        Me.PnlOglenAnons.Controls.Add(Me.Button141)
        Me.PnlOglenAnons.Controls.Add(Me.Button136)
        Me.PnlOglenAnons.Controls.Add(Me.Button140)
        Me.PnlOglenAnons.Controls.Add(Me.Button137)
        Me.PnlOglenAnons.Controls.Add(Me.Button139)
        Me.PnlOglenAnons.Controls.Add(Me.Button138)
        Me.PnlOglenAnons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlOglenAnons.Location = New System.Drawing.Point(0, 0)
        Me.PnlOglenAnons.Name = "PnlOglenAnons"
        Me.PnlOglenAnons.Size = New System.Drawing.Size(681, 469)
        Me.PnlOglenAnons.TabIndex = 4
        Me.PnlOglenAnons.Visible = False
        '
        'Button80
        '
        Me.Button80.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button80.Location = New System.Drawing.Point(592, 416)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(67, 23)
        Me.Button80.TabIndex = 672
        Me.Button80.TabStop = False
        Me.Button80.Text = "Tümünü Sil"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button79.Location = New System.Drawing.Point(399, 416)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(67, 23)
        Me.Button79.TabIndex = 672
        Me.Button79.TabStop = False
        Me.Button79.Text = "Tümünü Sil"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button78.Location = New System.Drawing.Point(206, 416)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(67, 23)
        Me.Button78.TabIndex = 672
        Me.Button78.TabStop = False
        Me.Button78.Text = "Tümünü Sil"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(474, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 13)
        Me.Label5.TabIndex = 671
        Me.Label5.Text = "Çıkış Anonsu"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(281, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 13)
        Me.Label4.TabIndex = 671
        Me.Label4.Text = "Öğretmen Anonsu"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(88, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 13)
        Me.Label3.TabIndex = 671
        Me.Label3.Text = "Öğrenci Anonsu"
        '
        'Button63
        '
        Me.Button63.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button63.Location = New System.Drawing.Point(607, 393)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(52, 23)
        Me.Button63.TabIndex = 666
        Me.Button63.TabStop = False
        Me.Button63.Text = "Değiştir"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button64.Location = New System.Drawing.Point(607, 367)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(52, 23)
        Me.Button64.TabIndex = 665
        Me.Button64.TabStop = False
        Me.Button64.Text = "Değiştir"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button65.Location = New System.Drawing.Point(607, 341)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(52, 23)
        Me.Button65.TabIndex = 664
        Me.Button65.TabStop = False
        Me.Button65.Text = "Değiştir"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button66.Location = New System.Drawing.Point(607, 315)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(52, 23)
        Me.Button66.TabIndex = 667
        Me.Button66.TabStop = False
        Me.Button66.Text = "Değiştir"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button67.Location = New System.Drawing.Point(607, 289)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(52, 23)
        Me.Button67.TabIndex = 670
        Me.Button67.TabStop = False
        Me.Button67.Text = "Değiştir"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button68.Location = New System.Drawing.Point(607, 263)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(52, 23)
        Me.Button68.TabIndex = 669
        Me.Button68.TabStop = False
        Me.Button68.Text = "Değiştir"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button69.Location = New System.Drawing.Point(607, 237)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(52, 23)
        Me.Button69.TabIndex = 668
        Me.Button69.TabStop = False
        Me.Button69.Text = "Değiştir"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button70.Location = New System.Drawing.Point(607, 211)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(52, 23)
        Me.Button70.TabIndex = 663
        Me.Button70.TabStop = False
        Me.Button70.Text = "Değiştir"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button71.Location = New System.Drawing.Point(607, 185)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(52, 23)
        Me.Button71.TabIndex = 658
        Me.Button71.TabStop = False
        Me.Button71.Text = "Değiştir"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button72.Location = New System.Drawing.Point(607, 159)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(52, 23)
        Me.Button72.TabIndex = 657
        Me.Button72.TabStop = False
        Me.Button72.Text = "Değiştir"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button73.Location = New System.Drawing.Point(607, 133)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(52, 23)
        Me.Button73.TabIndex = 656
        Me.Button73.TabStop = False
        Me.Button73.Text = "Değiştir"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button74.Location = New System.Drawing.Point(607, 107)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(52, 23)
        Me.Button74.TabIndex = 659
        Me.Button74.TabStop = False
        Me.Button74.Text = "Değiştir"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button75.Location = New System.Drawing.Point(607, 81)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(52, 23)
        Me.Button75.TabIndex = 662
        Me.Button75.TabStop = False
        Me.Button75.Text = "Değiştir"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Me.Button76.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button76.Location = New System.Drawing.Point(607, 55)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(52, 23)
        Me.Button76.TabIndex = 661
        Me.Button76.TabStop = False
        Me.Button76.Text = "Değiştir"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button77.Location = New System.Drawing.Point(607, 29)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(52, 23)
        Me.Button77.TabIndex = 660
        Me.Button77.TabStop = False
        Me.Button77.Text = "Değiştir"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(96, 448)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(479, 16)
        Me.Label2.TabIndex = 625
        Me.Label2.Text = "Program Düzenle - Anons Yayınları Öğlenci"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button46
        '
        Me.Button46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.Black
        Me.Button46.Location = New System.Drawing.Point(0, 445)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(59, 23)
        Me.Button46.TabIndex = 624
        Me.Button46.TabStop = False
        Me.Button46.Text = "Geri"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button47.ForeColor = System.Drawing.Color.Black
        Me.Button47.Location = New System.Drawing.Point(622, 445)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(59, 23)
        Me.Button47.TabIndex = 623
        Me.Button47.TabStop = False
        Me.Button47.Text = "İleri"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button81.Location = New System.Drawing.Point(592, 416)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(67, 23)
        Me.Button81.TabIndex = 675
        Me.Button81.TabStop = False
        Me.Button81.Text = "Tümünü Sil"
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Button97
        '
        Me.Button97.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button97.Location = New System.Drawing.Point(399, 416)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(67, 23)
        Me.Button97.TabIndex = 674
        Me.Button97.TabStop = False
        Me.Button97.Text = "Tümünü Sil"
        Me.Button97.UseVisualStyleBackColor = True
        '
        'Button98
        '
        Me.Button98.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button98.Location = New System.Drawing.Point(206, 416)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(67, 23)
        Me.Button98.TabIndex = 673
        Me.Button98.TabStop = False
        Me.Button98.Text = "Tümünü Sil"
        Me.Button98.UseVisualStyleBackColor = True
        '
        'FrmAnonsYayinlari
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(681, 469)
        Me.Controls.Add(Me.PnlSabahAnons)
        Me.Controls.Add(Me.PnlOglenAnons)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmAnonsYayinlari"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmAnonsYayinlari"
        Me.PnlSabahAnons.ResumeLayout(False)
        Me.PnlSabahAnons.PerformLayout()
        Me.PnlOglenAnons.ResumeLayout(False)
        Me.PnlOglenAnons.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckBox75 As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CheckBox74 As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CheckBox73 As System.Windows.Forms.CheckBox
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
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox76 As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CheckBox77 As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CheckBox78 As System.Windows.Forms.CheckBox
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
    Friend WithEvents Button130 As System.Windows.Forms.Button
    Friend WithEvents Button131 As System.Windows.Forms.Button
    Friend WithEvents Button132 As System.Windows.Forms.Button
    Friend WithEvents Button133 As System.Windows.Forms.Button
    Friend WithEvents Button134 As System.Windows.Forms.Button
    Friend WithEvents Button135 As System.Windows.Forms.Button
    Friend WithEvents Button136 As System.Windows.Forms.Button
    Friend WithEvents Button137 As System.Windows.Forms.Button
    Friend WithEvents Button138 As System.Windows.Forms.Button
    Friend WithEvents Button139 As System.Windows.Forms.Button
    Friend WithEvents Button140 As System.Windows.Forms.Button
    Friend WithEvents Button141 As System.Windows.Forms.Button
    Friend WithEvents Button142 As System.Windows.Forms.Button
    Friend WithEvents Button143 As System.Windows.Forms.Button
    Friend WithEvents Button144 As System.Windows.Forms.Button
    Friend WithEvents OflZil As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PnlSabahAnons As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnGeri As System.Windows.Forms.Button
    Friend WithEvents BtnIleri As System.Windows.Forms.Button
    Friend WithEvents PnlOglenAnons As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
End Class
