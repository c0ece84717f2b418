Partial Class FrmNewDersSaatleri
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox5 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox6 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox7 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox8 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox9 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox10 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox11 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox12 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox13 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox14 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox15 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox16 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox17 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox18 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox19 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox20 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox21 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox22 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox23 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox24 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox25 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox26 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox27 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox28 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox29 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox30 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox31 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox32 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox33 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox34 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox35 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox36 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox37 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox38 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox39 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox40 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox41 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox42 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox43 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox44 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox45 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox46 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox47 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox48 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox49 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox50 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox51 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox52 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox53 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox54 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox55 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox56 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox57 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox58 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox59 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox60 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox61 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox62 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox63 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox64 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox65 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox66 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox67 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox68 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox69 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox70 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox71 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox72 = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtS243 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS123 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS242 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS122 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS241 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS121 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS233 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS113 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS232 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS112 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS231 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS111 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS223 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS103 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS222 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS102 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS221 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS101 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS213 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS093 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS212 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS092 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS211 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS091 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS203 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS083 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS202 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS082 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS201 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS081 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS193 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS073 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS192 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS072 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS191 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS071 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS183 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS063 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS182 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS062 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS181 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS061 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS173 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS053 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS172 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS052 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS171 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS051 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS163 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS043 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS162 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS042 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS161 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS041 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS153 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS033 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS152 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS032 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS151 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS031 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS143 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS023 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS142 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS022 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS141 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS021 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS133 = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBox145 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS013 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS132 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS131 = New System.Windows.Forms.MaskedTextBox()
        Me.txtS011 = New System.Windows.Forms.MaskedTextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox2)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox3)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox4)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox5)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox6)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox7)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox8)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox9)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox10)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox11)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox12)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox13)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox14)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox15)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox16)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox17)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox18)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox19)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox20)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox21)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox22)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox23)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox24)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox25)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox26)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox27)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox28)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox29)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox30)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox31)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox32)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox33)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox34)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox35)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox36)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox37)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox38)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox39)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox40)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox41)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox42)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox43)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox44)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox45)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox46)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox47)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox48)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox49)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox50)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox51)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox52)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox53)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox54)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox55)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox56)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox57)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox58)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox59)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox60)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox61)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox62)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox63)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox64)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox65)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox66)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox67)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox68)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox69)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox70)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox71)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox72)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(345, 41)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(190, 367)
        Me.GroupBox2.TabIndex = 55
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Öğlenci"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.Location = New System.Drawing.Point(5, 542)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 52
        Me.Label16.Text = "24. Ders"
        Me.Label16.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.Location = New System.Drawing.Point(5, 278)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 13)
        Me.Label17.TabIndex = 52
        Me.Label17.Text = "12. Ders"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.Location = New System.Drawing.Point(5, 520)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 13)
        Me.Label18.TabIndex = 51
        Me.Label18.Text = "23. Ders"
        Me.Label18.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.Location = New System.Drawing.Point(5, 256)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 13)
        Me.Label19.TabIndex = 51
        Me.Label19.Text = "11. Ders"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.Location = New System.Drawing.Point(5, 498)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 13)
        Me.Label20.TabIndex = 50
        Me.Label20.Text = "22. Ders"
        Me.Label20.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 234)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 13)
        Me.Label21.TabIndex = 50
        Me.Label21.Text = "10. Ders"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.Location = New System.Drawing.Point(5, 476)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 13)
        Me.Label22.TabIndex = 49
        Me.Label22.Text = "21. Ders"
        Me.Label22.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.Location = New System.Drawing.Point(5, 212)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 13)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "09. Ders"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label24.Location = New System.Drawing.Point(5, 454)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 13)
        Me.Label24.TabIndex = 48
        Me.Label24.Text = "20. Ders"
        Me.Label24.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label25.Location = New System.Drawing.Point(5, 190)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 13)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "08. Ders"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label26.Location = New System.Drawing.Point(5, 432)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 13)
        Me.Label26.TabIndex = 47
        Me.Label26.Text = "19. Ders"
        Me.Label26.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label27.Location = New System.Drawing.Point(5, 168)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(48, 13)
        Me.Label27.TabIndex = 47
        Me.Label27.Text = "07. Ders"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label28.Location = New System.Drawing.Point(5, 410)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 13)
        Me.Label28.TabIndex = 46
        Me.Label28.Text = "18. Ders"
        Me.Label28.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label29.Location = New System.Drawing.Point(5, 146)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(48, 13)
        Me.Label29.TabIndex = 46
        Me.Label29.Text = "06. Ders"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label30.Location = New System.Drawing.Point(5, 388)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(48, 13)
        Me.Label30.TabIndex = 45
        Me.Label30.Text = "17. Ders"
        Me.Label30.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label43.Location = New System.Drawing.Point(5, 124)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(48, 13)
        Me.Label43.TabIndex = 45
        Me.Label43.Text = "05. Ders"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label44.Location = New System.Drawing.Point(5, 366)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(48, 13)
        Me.Label44.TabIndex = 44
        Me.Label44.Text = "16. Ders"
        Me.Label44.Visible = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label45.Location = New System.Drawing.Point(5, 102)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(48, 13)
        Me.Label45.TabIndex = 44
        Me.Label45.Text = "04. Ders"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label46.Location = New System.Drawing.Point(5, 344)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(48, 13)
        Me.Label46.TabIndex = 43
        Me.Label46.Text = "15. Ders"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label47.Location = New System.Drawing.Point(5, 80)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(48, 13)
        Me.Label47.TabIndex = 43
        Me.Label47.Text = "03. Ders"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label48.Location = New System.Drawing.Point(5, 322)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(48, 13)
        Me.Label48.TabIndex = 42
        Me.Label48.Text = "14. Ders"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label49.Location = New System.Drawing.Point(5, 58)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(48, 13)
        Me.Label49.TabIndex = 42
        Me.Label49.Text = "02. Ders"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label50.Location = New System.Drawing.Point(5, 300)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(48, 13)
        Me.Label50.TabIndex = 41
        Me.Label50.Text = "13. Ders"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label51.Location = New System.Drawing.Point(5, 36)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(48, 13)
        Me.Label51.TabIndex = 41
        Me.Label51.Text = "01. Ders"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label52.Location = New System.Drawing.Point(153, 15)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(28, 13)
        Me.Label52.TabIndex = 40
        Me.Label52.Text = "Çıkış"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label53.Location = New System.Drawing.Point(95, 15)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(55, 13)
        Me.Label53.TabIndex = 40
        Me.Label53.Text = "Öğretmen"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label54.Location = New System.Drawing.Point(53, 15)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(44, 13)
        Me.Label54.TabIndex = 40
        Me.Label54.Text = "Öğrenci"
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.AllowPromptAsInput = False
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox1.Location = New System.Drawing.Point(150, 537)
        Me.MaskedTextBox1.Mask = "00:00"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.ResetOnPrompt = False
        Me.MaskedTextBox1.ResetOnSpace = False
        Me.MaskedTextBox1.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox1.TabIndex = 39
        Me.MaskedTextBox1.TabStop = False
        Me.MaskedTextBox1.ValidatingType = GetType(Date)
        Me.MaskedTextBox1.Visible = False
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.AllowPromptAsInput = False
        Me.MaskedTextBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox2.Location = New System.Drawing.Point(150, 273)
        Me.MaskedTextBox2.Mask = "00:00"
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.ResetOnPrompt = False
        Me.MaskedTextBox2.ResetOnSpace = False
        Me.MaskedTextBox2.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox2.TabIndex = 39
        Me.MaskedTextBox2.TabStop = False
        Me.MaskedTextBox2.ValidatingType = GetType(Date)
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.AllowPromptAsInput = False
        Me.MaskedTextBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox3.Location = New System.Drawing.Point(103, 537)
        Me.MaskedTextBox3.Mask = "00:00"
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.ResetOnPrompt = False
        Me.MaskedTextBox3.ResetOnSpace = False
        Me.MaskedTextBox3.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox3.TabIndex = 38
        Me.MaskedTextBox3.TabStop = False
        Me.MaskedTextBox3.ValidatingType = GetType(Date)
        Me.MaskedTextBox3.Visible = False
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.AllowPromptAsInput = False
        Me.MaskedTextBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox4.Location = New System.Drawing.Point(103, 273)
        Me.MaskedTextBox4.Mask = "00:00"
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.ResetOnPrompt = False
        Me.MaskedTextBox4.ResetOnSpace = False
        Me.MaskedTextBox4.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox4.TabIndex = 38
        Me.MaskedTextBox4.TabStop = False
        Me.MaskedTextBox4.ValidatingType = GetType(Date)
        '
        'MaskedTextBox5
        '
        Me.MaskedTextBox5.AllowPromptAsInput = False
        Me.MaskedTextBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox5.Location = New System.Drawing.Point(56, 537)
        Me.MaskedTextBox5.Mask = "00:00"
        Me.MaskedTextBox5.Name = "MaskedTextBox5"
        Me.MaskedTextBox5.ResetOnPrompt = False
        Me.MaskedTextBox5.ResetOnSpace = False
        Me.MaskedTextBox5.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox5.TabIndex = 37
        Me.MaskedTextBox5.TabStop = False
        Me.MaskedTextBox5.ValidatingType = GetType(Date)
        Me.MaskedTextBox5.Visible = False
        '
        'MaskedTextBox6
        '
        Me.MaskedTextBox6.AllowPromptAsInput = False
        Me.MaskedTextBox6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox6.Location = New System.Drawing.Point(56, 273)
        Me.MaskedTextBox6.Mask = "00:00"
        Me.MaskedTextBox6.Name = "MaskedTextBox6"
        Me.MaskedTextBox6.ResetOnPrompt = False
        Me.MaskedTextBox6.ResetOnSpace = False
        Me.MaskedTextBox6.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox6.TabIndex = 37
        Me.MaskedTextBox6.TabStop = False
        Me.MaskedTextBox6.ValidatingType = GetType(Date)
        '
        'MaskedTextBox7
        '
        Me.MaskedTextBox7.AllowPromptAsInput = False
        Me.MaskedTextBox7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox7.Location = New System.Drawing.Point(150, 515)
        Me.MaskedTextBox7.Mask = "00:00"
        Me.MaskedTextBox7.Name = "MaskedTextBox7"
        Me.MaskedTextBox7.ResetOnPrompt = False
        Me.MaskedTextBox7.ResetOnSpace = False
        Me.MaskedTextBox7.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox7.TabIndex = 36
        Me.MaskedTextBox7.TabStop = False
        Me.MaskedTextBox7.ValidatingType = GetType(Date)
        Me.MaskedTextBox7.Visible = False
        '
        'MaskedTextBox8
        '
        Me.MaskedTextBox8.AllowPromptAsInput = False
        Me.MaskedTextBox8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox8.Location = New System.Drawing.Point(150, 251)
        Me.MaskedTextBox8.Mask = "00:00"
        Me.MaskedTextBox8.Name = "MaskedTextBox8"
        Me.MaskedTextBox8.ResetOnPrompt = False
        Me.MaskedTextBox8.ResetOnSpace = False
        Me.MaskedTextBox8.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox8.TabIndex = 36
        Me.MaskedTextBox8.TabStop = False
        Me.MaskedTextBox8.ValidatingType = GetType(Date)
        '
        'MaskedTextBox9
        '
        Me.MaskedTextBox9.AllowPromptAsInput = False
        Me.MaskedTextBox9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox9.Location = New System.Drawing.Point(103, 515)
        Me.MaskedTextBox9.Mask = "00:00"
        Me.MaskedTextBox9.Name = "MaskedTextBox9"
        Me.MaskedTextBox9.ResetOnPrompt = False
        Me.MaskedTextBox9.ResetOnSpace = False
        Me.MaskedTextBox9.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox9.TabIndex = 35
        Me.MaskedTextBox9.TabStop = False
        Me.MaskedTextBox9.ValidatingType = GetType(Date)
        Me.MaskedTextBox9.Visible = False
        '
        'MaskedTextBox10
        '
        Me.MaskedTextBox10.AllowPromptAsInput = False
        Me.MaskedTextBox10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox10.Location = New System.Drawing.Point(103, 251)
        Me.MaskedTextBox10.Mask = "00:00"
        Me.MaskedTextBox10.Name = "MaskedTextBox10"
        Me.MaskedTextBox10.ResetOnPrompt = False
        Me.MaskedTextBox10.ResetOnSpace = False
        Me.MaskedTextBox10.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox10.TabIndex = 35
        Me.MaskedTextBox10.TabStop = False
        Me.MaskedTextBox10.ValidatingType = GetType(Date)
        '
        'MaskedTextBox11
        '
        Me.MaskedTextBox11.AllowPromptAsInput = False
        Me.MaskedTextBox11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox11.Location = New System.Drawing.Point(56, 515)
        Me.MaskedTextBox11.Mask = "00:00"
        Me.MaskedTextBox11.Name = "MaskedTextBox11"
        Me.MaskedTextBox11.ResetOnPrompt = False
        Me.MaskedTextBox11.ResetOnSpace = False
        Me.MaskedTextBox11.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox11.TabIndex = 34
        Me.MaskedTextBox11.TabStop = False
        Me.MaskedTextBox11.ValidatingType = GetType(Date)
        Me.MaskedTextBox11.Visible = False
        '
        'MaskedTextBox12
        '
        Me.MaskedTextBox12.AllowPromptAsInput = False
        Me.MaskedTextBox12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox12.Location = New System.Drawing.Point(56, 251)
        Me.MaskedTextBox12.Mask = "00:00"
        Me.MaskedTextBox12.Name = "MaskedTextBox12"
        Me.MaskedTextBox12.ResetOnPrompt = False
        Me.MaskedTextBox12.ResetOnSpace = False
        Me.MaskedTextBox12.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox12.TabIndex = 34
        Me.MaskedTextBox12.TabStop = False
        Me.MaskedTextBox12.ValidatingType = GetType(Date)
        '
        'MaskedTextBox13
        '
        Me.MaskedTextBox13.AllowPromptAsInput = False
        Me.MaskedTextBox13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox13.Location = New System.Drawing.Point(150, 493)
        Me.MaskedTextBox13.Mask = "00:00"
        Me.MaskedTextBox13.Name = "MaskedTextBox13"
        Me.MaskedTextBox13.ResetOnPrompt = False
        Me.MaskedTextBox13.ResetOnSpace = False
        Me.MaskedTextBox13.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox13.TabIndex = 33
        Me.MaskedTextBox13.TabStop = False
        Me.MaskedTextBox13.ValidatingType = GetType(Date)
        Me.MaskedTextBox13.Visible = False
        '
        'MaskedTextBox14
        '
        Me.MaskedTextBox14.AllowPromptAsInput = False
        Me.MaskedTextBox14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox14.Location = New System.Drawing.Point(150, 229)
        Me.MaskedTextBox14.Mask = "00:00"
        Me.MaskedTextBox14.Name = "MaskedTextBox14"
        Me.MaskedTextBox14.ResetOnPrompt = False
        Me.MaskedTextBox14.ResetOnSpace = False
        Me.MaskedTextBox14.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox14.TabIndex = 33
        Me.MaskedTextBox14.TabStop = False
        Me.MaskedTextBox14.ValidatingType = GetType(Date)
        '
        'MaskedTextBox15
        '
        Me.MaskedTextBox15.AllowPromptAsInput = False
        Me.MaskedTextBox15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox15.Location = New System.Drawing.Point(103, 493)
        Me.MaskedTextBox15.Mask = "00:00"
        Me.MaskedTextBox15.Name = "MaskedTextBox15"
        Me.MaskedTextBox15.RejectInputOnFirstFailure = True
        Me.MaskedTextBox15.ResetOnPrompt = False
        Me.MaskedTextBox15.ResetOnSpace = False
        Me.MaskedTextBox15.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox15.TabIndex = 32
        Me.MaskedTextBox15.TabStop = False
        Me.MaskedTextBox15.ValidatingType = GetType(Date)
        Me.MaskedTextBox15.Visible = False
        '
        'MaskedTextBox16
        '
        Me.MaskedTextBox16.AllowPromptAsInput = False
        Me.MaskedTextBox16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox16.Location = New System.Drawing.Point(103, 229)
        Me.MaskedTextBox16.Mask = "00:00"
        Me.MaskedTextBox16.Name = "MaskedTextBox16"
        Me.MaskedTextBox16.RejectInputOnFirstFailure = True
        Me.MaskedTextBox16.ResetOnPrompt = False
        Me.MaskedTextBox16.ResetOnSpace = False
        Me.MaskedTextBox16.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox16.TabIndex = 32
        Me.MaskedTextBox16.TabStop = False
        Me.MaskedTextBox16.ValidatingType = GetType(Date)
        '
        'MaskedTextBox17
        '
        Me.MaskedTextBox17.AllowPromptAsInput = False
        Me.MaskedTextBox17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox17.Location = New System.Drawing.Point(56, 493)
        Me.MaskedTextBox17.Mask = "00:00"
        Me.MaskedTextBox17.Name = "MaskedTextBox17"
        Me.MaskedTextBox17.ResetOnPrompt = False
        Me.MaskedTextBox17.ResetOnSpace = False
        Me.MaskedTextBox17.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox17.TabIndex = 31
        Me.MaskedTextBox17.TabStop = False
        Me.MaskedTextBox17.ValidatingType = GetType(Date)
        Me.MaskedTextBox17.Visible = False
        '
        'MaskedTextBox18
        '
        Me.MaskedTextBox18.AllowPromptAsInput = False
        Me.MaskedTextBox18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox18.Location = New System.Drawing.Point(56, 229)
        Me.MaskedTextBox18.Mask = "00:00"
        Me.MaskedTextBox18.Name = "MaskedTextBox18"
        Me.MaskedTextBox18.ResetOnPrompt = False
        Me.MaskedTextBox18.ResetOnSpace = False
        Me.MaskedTextBox18.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox18.TabIndex = 31
        Me.MaskedTextBox18.TabStop = False
        Me.MaskedTextBox18.ValidatingType = GetType(Date)
        '
        'MaskedTextBox19
        '
        Me.MaskedTextBox19.AllowPromptAsInput = False
        Me.MaskedTextBox19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox19.Location = New System.Drawing.Point(150, 471)
        Me.MaskedTextBox19.Mask = "00:00"
        Me.MaskedTextBox19.Name = "MaskedTextBox19"
        Me.MaskedTextBox19.ResetOnPrompt = False
        Me.MaskedTextBox19.ResetOnSpace = False
        Me.MaskedTextBox19.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox19.TabIndex = 30
        Me.MaskedTextBox19.TabStop = False
        Me.MaskedTextBox19.ValidatingType = GetType(Date)
        Me.MaskedTextBox19.Visible = False
        '
        'MaskedTextBox20
        '
        Me.MaskedTextBox20.AllowPromptAsInput = False
        Me.MaskedTextBox20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox20.Location = New System.Drawing.Point(150, 207)
        Me.MaskedTextBox20.Mask = "00:00"
        Me.MaskedTextBox20.Name = "MaskedTextBox20"
        Me.MaskedTextBox20.ResetOnPrompt = False
        Me.MaskedTextBox20.ResetOnSpace = False
        Me.MaskedTextBox20.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox20.TabIndex = 30
        Me.MaskedTextBox20.TabStop = False
        Me.MaskedTextBox20.ValidatingType = GetType(Date)
        '
        'MaskedTextBox21
        '
        Me.MaskedTextBox21.AllowPromptAsInput = False
        Me.MaskedTextBox21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox21.Location = New System.Drawing.Point(103, 471)
        Me.MaskedTextBox21.Mask = "00:00"
        Me.MaskedTextBox21.Name = "MaskedTextBox21"
        Me.MaskedTextBox21.ResetOnPrompt = False
        Me.MaskedTextBox21.ResetOnSpace = False
        Me.MaskedTextBox21.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox21.TabIndex = 29
        Me.MaskedTextBox21.TabStop = False
        Me.MaskedTextBox21.ValidatingType = GetType(Date)
        Me.MaskedTextBox21.Visible = False
        '
        'MaskedTextBox22
        '
        Me.MaskedTextBox22.AllowPromptAsInput = False
        Me.MaskedTextBox22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox22.Location = New System.Drawing.Point(103, 207)
        Me.MaskedTextBox22.Mask = "00:00"
        Me.MaskedTextBox22.Name = "MaskedTextBox22"
        Me.MaskedTextBox22.ResetOnPrompt = False
        Me.MaskedTextBox22.ResetOnSpace = False
        Me.MaskedTextBox22.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox22.TabIndex = 29
        Me.MaskedTextBox22.TabStop = False
        Me.MaskedTextBox22.ValidatingType = GetType(Date)
        '
        'MaskedTextBox23
        '
        Me.MaskedTextBox23.AllowPromptAsInput = False
        Me.MaskedTextBox23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox23.Location = New System.Drawing.Point(56, 471)
        Me.MaskedTextBox23.Mask = "00:00"
        Me.MaskedTextBox23.Name = "MaskedTextBox23"
        Me.MaskedTextBox23.ResetOnPrompt = False
        Me.MaskedTextBox23.ResetOnSpace = False
        Me.MaskedTextBox23.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox23.TabIndex = 28
        Me.MaskedTextBox23.TabStop = False
        Me.MaskedTextBox23.ValidatingType = GetType(Date)
        Me.MaskedTextBox23.Visible = False
        '
        'MaskedTextBox24
        '
        Me.MaskedTextBox24.AllowPromptAsInput = False
        Me.MaskedTextBox24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox24.Location = New System.Drawing.Point(56, 207)
        Me.MaskedTextBox24.Mask = "00:00"
        Me.MaskedTextBox24.Name = "MaskedTextBox24"
        Me.MaskedTextBox24.ResetOnPrompt = False
        Me.MaskedTextBox24.ResetOnSpace = False
        Me.MaskedTextBox24.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox24.TabIndex = 28
        Me.MaskedTextBox24.TabStop = False
        Me.MaskedTextBox24.ValidatingType = GetType(Date)
        '
        'MaskedTextBox25
        '
        Me.MaskedTextBox25.AllowPromptAsInput = False
        Me.MaskedTextBox25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox25.Location = New System.Drawing.Point(150, 449)
        Me.MaskedTextBox25.Mask = "00:00"
        Me.MaskedTextBox25.Name = "MaskedTextBox25"
        Me.MaskedTextBox25.ResetOnPrompt = False
        Me.MaskedTextBox25.ResetOnSpace = False
        Me.MaskedTextBox25.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox25.TabIndex = 27
        Me.MaskedTextBox25.TabStop = False
        Me.MaskedTextBox25.ValidatingType = GetType(Date)
        Me.MaskedTextBox25.Visible = False
        '
        'MaskedTextBox26
        '
        Me.MaskedTextBox26.AllowPromptAsInput = False
        Me.MaskedTextBox26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox26.Location = New System.Drawing.Point(150, 185)
        Me.MaskedTextBox26.Mask = "00:00"
        Me.MaskedTextBox26.Name = "MaskedTextBox26"
        Me.MaskedTextBox26.ResetOnPrompt = False
        Me.MaskedTextBox26.ResetOnSpace = False
        Me.MaskedTextBox26.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox26.TabIndex = 27
        Me.MaskedTextBox26.TabStop = False
        Me.MaskedTextBox26.ValidatingType = GetType(Date)
        '
        'MaskedTextBox27
        '
        Me.MaskedTextBox27.AllowPromptAsInput = False
        Me.MaskedTextBox27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox27.Location = New System.Drawing.Point(103, 449)
        Me.MaskedTextBox27.Mask = "00:00"
        Me.MaskedTextBox27.Name = "MaskedTextBox27"
        Me.MaskedTextBox27.ResetOnPrompt = False
        Me.MaskedTextBox27.ResetOnSpace = False
        Me.MaskedTextBox27.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox27.TabIndex = 26
        Me.MaskedTextBox27.TabStop = False
        Me.MaskedTextBox27.ValidatingType = GetType(Date)
        Me.MaskedTextBox27.Visible = False
        '
        'MaskedTextBox28
        '
        Me.MaskedTextBox28.AllowPromptAsInput = False
        Me.MaskedTextBox28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox28.Location = New System.Drawing.Point(103, 185)
        Me.MaskedTextBox28.Mask = "00:00"
        Me.MaskedTextBox28.Name = "MaskedTextBox28"
        Me.MaskedTextBox28.ResetOnPrompt = False
        Me.MaskedTextBox28.ResetOnSpace = False
        Me.MaskedTextBox28.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox28.TabIndex = 26
        Me.MaskedTextBox28.TabStop = False
        Me.MaskedTextBox28.ValidatingType = GetType(Date)
        '
        'MaskedTextBox29
        '
        Me.MaskedTextBox29.AllowPromptAsInput = False
        Me.MaskedTextBox29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox29.Location = New System.Drawing.Point(56, 449)
        Me.MaskedTextBox29.Mask = "00:00"
        Me.MaskedTextBox29.Name = "MaskedTextBox29"
        Me.MaskedTextBox29.ResetOnPrompt = False
        Me.MaskedTextBox29.ResetOnSpace = False
        Me.MaskedTextBox29.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox29.TabIndex = 25
        Me.MaskedTextBox29.TabStop = False
        Me.MaskedTextBox29.ValidatingType = GetType(Date)
        Me.MaskedTextBox29.Visible = False
        '
        'MaskedTextBox30
        '
        Me.MaskedTextBox30.AllowPromptAsInput = False
        Me.MaskedTextBox30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox30.Location = New System.Drawing.Point(56, 185)
        Me.MaskedTextBox30.Mask = "00:00"
        Me.MaskedTextBox30.Name = "MaskedTextBox30"
        Me.MaskedTextBox30.ResetOnPrompt = False
        Me.MaskedTextBox30.ResetOnSpace = False
        Me.MaskedTextBox30.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox30.TabIndex = 25
        Me.MaskedTextBox30.TabStop = False
        Me.MaskedTextBox30.ValidatingType = GetType(Date)
        '
        'MaskedTextBox31
        '
        Me.MaskedTextBox31.AllowPromptAsInput = False
        Me.MaskedTextBox31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox31.Location = New System.Drawing.Point(150, 427)
        Me.MaskedTextBox31.Mask = "00:00"
        Me.MaskedTextBox31.Name = "MaskedTextBox31"
        Me.MaskedTextBox31.ResetOnPrompt = False
        Me.MaskedTextBox31.ResetOnSpace = False
        Me.MaskedTextBox31.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox31.TabIndex = 24
        Me.MaskedTextBox31.TabStop = False
        Me.MaskedTextBox31.ValidatingType = GetType(Date)
        Me.MaskedTextBox31.Visible = False
        '
        'MaskedTextBox32
        '
        Me.MaskedTextBox32.AllowPromptAsInput = False
        Me.MaskedTextBox32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox32.Location = New System.Drawing.Point(150, 163)
        Me.MaskedTextBox32.Mask = "00:00"
        Me.MaskedTextBox32.Name = "MaskedTextBox32"
        Me.MaskedTextBox32.ResetOnPrompt = False
        Me.MaskedTextBox32.ResetOnSpace = False
        Me.MaskedTextBox32.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox32.TabIndex = 24
        Me.MaskedTextBox32.TabStop = False
        Me.MaskedTextBox32.ValidatingType = GetType(Date)
        '
        'MaskedTextBox33
        '
        Me.MaskedTextBox33.AllowPromptAsInput = False
        Me.MaskedTextBox33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox33.Location = New System.Drawing.Point(103, 427)
        Me.MaskedTextBox33.Mask = "00:00"
        Me.MaskedTextBox33.Name = "MaskedTextBox33"
        Me.MaskedTextBox33.RejectInputOnFirstFailure = True
        Me.MaskedTextBox33.ResetOnPrompt = False
        Me.MaskedTextBox33.ResetOnSpace = False
        Me.MaskedTextBox33.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox33.TabIndex = 23
        Me.MaskedTextBox33.TabStop = False
        Me.MaskedTextBox33.ValidatingType = GetType(Date)
        Me.MaskedTextBox33.Visible = False
        '
        'MaskedTextBox34
        '
        Me.MaskedTextBox34.AllowPromptAsInput = False
        Me.MaskedTextBox34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox34.Location = New System.Drawing.Point(103, 163)
        Me.MaskedTextBox34.Mask = "00:00"
        Me.MaskedTextBox34.Name = "MaskedTextBox34"
        Me.MaskedTextBox34.RejectInputOnFirstFailure = True
        Me.MaskedTextBox34.ResetOnPrompt = False
        Me.MaskedTextBox34.ResetOnSpace = False
        Me.MaskedTextBox34.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox34.TabIndex = 23
        Me.MaskedTextBox34.TabStop = False
        Me.MaskedTextBox34.ValidatingType = GetType(Date)
        '
        'MaskedTextBox35
        '
        Me.MaskedTextBox35.AllowPromptAsInput = False
        Me.MaskedTextBox35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox35.Location = New System.Drawing.Point(56, 427)
        Me.MaskedTextBox35.Mask = "00:00"
        Me.MaskedTextBox35.Name = "MaskedTextBox35"
        Me.MaskedTextBox35.ResetOnPrompt = False
        Me.MaskedTextBox35.ResetOnSpace = False
        Me.MaskedTextBox35.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox35.TabIndex = 22
        Me.MaskedTextBox35.TabStop = False
        Me.MaskedTextBox35.ValidatingType = GetType(Date)
        Me.MaskedTextBox35.Visible = False
        '
        'MaskedTextBox36
        '
        Me.MaskedTextBox36.AllowPromptAsInput = False
        Me.MaskedTextBox36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox36.Location = New System.Drawing.Point(56, 163)
        Me.MaskedTextBox36.Mask = "00:00"
        Me.MaskedTextBox36.Name = "MaskedTextBox36"
        Me.MaskedTextBox36.ResetOnPrompt = False
        Me.MaskedTextBox36.ResetOnSpace = False
        Me.MaskedTextBox36.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox36.TabIndex = 22
        Me.MaskedTextBox36.TabStop = False
        Me.MaskedTextBox36.ValidatingType = GetType(Date)
        '
        'MaskedTextBox37
        '
        Me.MaskedTextBox37.AllowPromptAsInput = False
        Me.MaskedTextBox37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox37.Location = New System.Drawing.Point(150, 405)
        Me.MaskedTextBox37.Mask = "00:00"
        Me.MaskedTextBox37.Name = "MaskedTextBox37"
        Me.MaskedTextBox37.ResetOnPrompt = False
        Me.MaskedTextBox37.ResetOnSpace = False
        Me.MaskedTextBox37.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox37.TabIndex = 21
        Me.MaskedTextBox37.TabStop = False
        Me.MaskedTextBox37.ValidatingType = GetType(Date)
        Me.MaskedTextBox37.Visible = False
        '
        'MaskedTextBox38
        '
        Me.MaskedTextBox38.AllowPromptAsInput = False
        Me.MaskedTextBox38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox38.Location = New System.Drawing.Point(150, 141)
        Me.MaskedTextBox38.Mask = "00:00"
        Me.MaskedTextBox38.Name = "MaskedTextBox38"
        Me.MaskedTextBox38.ResetOnPrompt = False
        Me.MaskedTextBox38.ResetOnSpace = False
        Me.MaskedTextBox38.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox38.TabIndex = 21
        Me.MaskedTextBox38.TabStop = False
        Me.MaskedTextBox38.ValidatingType = GetType(Date)
        '
        'MaskedTextBox39
        '
        Me.MaskedTextBox39.AllowPromptAsInput = False
        Me.MaskedTextBox39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox39.Location = New System.Drawing.Point(103, 405)
        Me.MaskedTextBox39.Mask = "00:00"
        Me.MaskedTextBox39.Name = "MaskedTextBox39"
        Me.MaskedTextBox39.ResetOnPrompt = False
        Me.MaskedTextBox39.ResetOnSpace = False
        Me.MaskedTextBox39.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox39.TabIndex = 20
        Me.MaskedTextBox39.TabStop = False
        Me.MaskedTextBox39.ValidatingType = GetType(Date)
        Me.MaskedTextBox39.Visible = False
        '
        'MaskedTextBox40
        '
        Me.MaskedTextBox40.AllowPromptAsInput = False
        Me.MaskedTextBox40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox40.Location = New System.Drawing.Point(103, 141)
        Me.MaskedTextBox40.Mask = "00:00"
        Me.MaskedTextBox40.Name = "MaskedTextBox40"
        Me.MaskedTextBox40.ResetOnPrompt = False
        Me.MaskedTextBox40.ResetOnSpace = False
        Me.MaskedTextBox40.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox40.TabIndex = 20
        Me.MaskedTextBox40.TabStop = False
        Me.MaskedTextBox40.ValidatingType = GetType(Date)
        '
        'MaskedTextBox41
        '
        Me.MaskedTextBox41.AllowPromptAsInput = False
        Me.MaskedTextBox41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox41.Location = New System.Drawing.Point(56, 405)
        Me.MaskedTextBox41.Mask = "00:00"
        Me.MaskedTextBox41.Name = "MaskedTextBox41"
        Me.MaskedTextBox41.ResetOnPrompt = False
        Me.MaskedTextBox41.ResetOnSpace = False
        Me.MaskedTextBox41.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox41.TabIndex = 19
        Me.MaskedTextBox41.TabStop = False
        Me.MaskedTextBox41.ValidatingType = GetType(Date)
        Me.MaskedTextBox41.Visible = False
        '
        'MaskedTextBox42
        '
        Me.MaskedTextBox42.AllowPromptAsInput = False
        Me.MaskedTextBox42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox42.Location = New System.Drawing.Point(56, 141)
        Me.MaskedTextBox42.Mask = "00:00"
        Me.MaskedTextBox42.Name = "MaskedTextBox42"
        Me.MaskedTextBox42.ResetOnPrompt = False
        Me.MaskedTextBox42.ResetOnSpace = False
        Me.MaskedTextBox42.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox42.TabIndex = 19
        Me.MaskedTextBox42.TabStop = False
        Me.MaskedTextBox42.ValidatingType = GetType(Date)
        '
        'MaskedTextBox43
        '
        Me.MaskedTextBox43.AllowPromptAsInput = False
        Me.MaskedTextBox43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox43.Location = New System.Drawing.Point(150, 383)
        Me.MaskedTextBox43.Mask = "00:00"
        Me.MaskedTextBox43.Name = "MaskedTextBox43"
        Me.MaskedTextBox43.ResetOnPrompt = False
        Me.MaskedTextBox43.ResetOnSpace = False
        Me.MaskedTextBox43.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox43.TabIndex = 18
        Me.MaskedTextBox43.TabStop = False
        Me.MaskedTextBox43.ValidatingType = GetType(Date)
        Me.MaskedTextBox43.Visible = False
        '
        'MaskedTextBox44
        '
        Me.MaskedTextBox44.AllowPromptAsInput = False
        Me.MaskedTextBox44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox44.Location = New System.Drawing.Point(150, 119)
        Me.MaskedTextBox44.Mask = "00:00"
        Me.MaskedTextBox44.Name = "MaskedTextBox44"
        Me.MaskedTextBox44.ResetOnPrompt = False
        Me.MaskedTextBox44.ResetOnSpace = False
        Me.MaskedTextBox44.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox44.TabIndex = 18
        Me.MaskedTextBox44.TabStop = False
        Me.MaskedTextBox44.ValidatingType = GetType(Date)
        '
        'MaskedTextBox45
        '
        Me.MaskedTextBox45.AllowPromptAsInput = False
        Me.MaskedTextBox45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox45.Location = New System.Drawing.Point(103, 383)
        Me.MaskedTextBox45.Mask = "00:00"
        Me.MaskedTextBox45.Name = "MaskedTextBox45"
        Me.MaskedTextBox45.ResetOnPrompt = False
        Me.MaskedTextBox45.ResetOnSpace = False
        Me.MaskedTextBox45.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox45.TabIndex = 17
        Me.MaskedTextBox45.TabStop = False
        Me.MaskedTextBox45.ValidatingType = GetType(Date)
        Me.MaskedTextBox45.Visible = False
        '
        'MaskedTextBox46
        '
        Me.MaskedTextBox46.AllowPromptAsInput = False
        Me.MaskedTextBox46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox46.Location = New System.Drawing.Point(103, 119)
        Me.MaskedTextBox46.Mask = "00:00"
        Me.MaskedTextBox46.Name = "MaskedTextBox46"
        Me.MaskedTextBox46.ResetOnPrompt = False
        Me.MaskedTextBox46.ResetOnSpace = False
        Me.MaskedTextBox46.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox46.TabIndex = 17
        Me.MaskedTextBox46.TabStop = False
        Me.MaskedTextBox46.ValidatingType = GetType(Date)
        '
        'MaskedTextBox47
        '
        Me.MaskedTextBox47.AllowPromptAsInput = False
        Me.MaskedTextBox47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox47.Location = New System.Drawing.Point(56, 383)
        Me.MaskedTextBox47.Mask = "00:00"
        Me.MaskedTextBox47.Name = "MaskedTextBox47"
        Me.MaskedTextBox47.ResetOnPrompt = False
        Me.MaskedTextBox47.ResetOnSpace = False
        Me.MaskedTextBox47.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox47.TabIndex = 16
        Me.MaskedTextBox47.TabStop = False
        Me.MaskedTextBox47.ValidatingType = GetType(Date)
        Me.MaskedTextBox47.Visible = False
        '
        'MaskedTextBox48
        '
        Me.MaskedTextBox48.AllowPromptAsInput = False
        Me.MaskedTextBox48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox48.Location = New System.Drawing.Point(56, 119)
        Me.MaskedTextBox48.Mask = "00:00"
        Me.MaskedTextBox48.Name = "MaskedTextBox48"
        Me.MaskedTextBox48.ResetOnPrompt = False
        Me.MaskedTextBox48.ResetOnSpace = False
        Me.MaskedTextBox48.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox48.TabIndex = 16
        Me.MaskedTextBox48.TabStop = False
        Me.MaskedTextBox48.ValidatingType = GetType(Date)
        '
        'MaskedTextBox49
        '
        Me.MaskedTextBox49.AllowPromptAsInput = False
        Me.MaskedTextBox49.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox49.Location = New System.Drawing.Point(150, 361)
        Me.MaskedTextBox49.Mask = "00:00"
        Me.MaskedTextBox49.Name = "MaskedTextBox49"
        Me.MaskedTextBox49.ResetOnPrompt = False
        Me.MaskedTextBox49.ResetOnSpace = False
        Me.MaskedTextBox49.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox49.TabIndex = 15
        Me.MaskedTextBox49.TabStop = False
        Me.MaskedTextBox49.ValidatingType = GetType(Date)
        Me.MaskedTextBox49.Visible = False
        '
        'MaskedTextBox50
        '
        Me.MaskedTextBox50.AllowPromptAsInput = False
        Me.MaskedTextBox50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox50.Location = New System.Drawing.Point(150, 97)
        Me.MaskedTextBox50.Mask = "00:00"
        Me.MaskedTextBox50.Name = "MaskedTextBox50"
        Me.MaskedTextBox50.ResetOnPrompt = False
        Me.MaskedTextBox50.ResetOnSpace = False
        Me.MaskedTextBox50.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox50.TabIndex = 15
        Me.MaskedTextBox50.TabStop = False
        Me.MaskedTextBox50.ValidatingType = GetType(Date)
        '
        'MaskedTextBox51
        '
        Me.MaskedTextBox51.AllowPromptAsInput = False
        Me.MaskedTextBox51.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox51.Location = New System.Drawing.Point(103, 361)
        Me.MaskedTextBox51.Mask = "00:00"
        Me.MaskedTextBox51.Name = "MaskedTextBox51"
        Me.MaskedTextBox51.RejectInputOnFirstFailure = True
        Me.MaskedTextBox51.ResetOnPrompt = False
        Me.MaskedTextBox51.ResetOnSpace = False
        Me.MaskedTextBox51.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox51.TabIndex = 14
        Me.MaskedTextBox51.TabStop = False
        Me.MaskedTextBox51.ValidatingType = GetType(Date)
        Me.MaskedTextBox51.Visible = False
        '
        'MaskedTextBox52
        '
        Me.MaskedTextBox52.AllowPromptAsInput = False
        Me.MaskedTextBox52.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox52.Location = New System.Drawing.Point(103, 97)
        Me.MaskedTextBox52.Mask = "00:00"
        Me.MaskedTextBox52.Name = "MaskedTextBox52"
        Me.MaskedTextBox52.RejectInputOnFirstFailure = True
        Me.MaskedTextBox52.ResetOnPrompt = False
        Me.MaskedTextBox52.ResetOnSpace = False
        Me.MaskedTextBox52.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox52.TabIndex = 14
        Me.MaskedTextBox52.TabStop = False
        Me.MaskedTextBox52.ValidatingType = GetType(Date)
        '
        'MaskedTextBox53
        '
        Me.MaskedTextBox53.AllowPromptAsInput = False
        Me.MaskedTextBox53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox53.Location = New System.Drawing.Point(56, 361)
        Me.MaskedTextBox53.Mask = "00:00"
        Me.MaskedTextBox53.Name = "MaskedTextBox53"
        Me.MaskedTextBox53.ResetOnPrompt = False
        Me.MaskedTextBox53.ResetOnSpace = False
        Me.MaskedTextBox53.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox53.TabIndex = 13
        Me.MaskedTextBox53.TabStop = False
        Me.MaskedTextBox53.ValidatingType = GetType(Date)
        Me.MaskedTextBox53.Visible = False
        '
        'MaskedTextBox54
        '
        Me.MaskedTextBox54.AllowPromptAsInput = False
        Me.MaskedTextBox54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox54.Location = New System.Drawing.Point(56, 97)
        Me.MaskedTextBox54.Mask = "00:00"
        Me.MaskedTextBox54.Name = "MaskedTextBox54"
        Me.MaskedTextBox54.ResetOnPrompt = False
        Me.MaskedTextBox54.ResetOnSpace = False
        Me.MaskedTextBox54.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox54.TabIndex = 13
        Me.MaskedTextBox54.TabStop = False
        Me.MaskedTextBox54.ValidatingType = GetType(Date)
        '
        'MaskedTextBox55
        '
        Me.MaskedTextBox55.AllowPromptAsInput = False
        Me.MaskedTextBox55.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox55.Location = New System.Drawing.Point(150, 339)
        Me.MaskedTextBox55.Mask = "00:00"
        Me.MaskedTextBox55.Name = "MaskedTextBox55"
        Me.MaskedTextBox55.ResetOnPrompt = False
        Me.MaskedTextBox55.ResetOnSpace = False
        Me.MaskedTextBox55.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox55.TabIndex = 11
        Me.MaskedTextBox55.TabStop = False
        Me.MaskedTextBox55.ValidatingType = GetType(Date)
        '
        'MaskedTextBox56
        '
        Me.MaskedTextBox56.AllowPromptAsInput = False
        Me.MaskedTextBox56.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox56.Location = New System.Drawing.Point(150, 75)
        Me.MaskedTextBox56.Mask = "00:00"
        Me.MaskedTextBox56.Name = "MaskedTextBox56"
        Me.MaskedTextBox56.ResetOnPrompt = False
        Me.MaskedTextBox56.ResetOnSpace = False
        Me.MaskedTextBox56.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox56.TabIndex = 11
        Me.MaskedTextBox56.TabStop = False
        Me.MaskedTextBox56.ValidatingType = GetType(Date)
        '
        'MaskedTextBox57
        '
        Me.MaskedTextBox57.AllowPromptAsInput = False
        Me.MaskedTextBox57.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox57.Location = New System.Drawing.Point(103, 339)
        Me.MaskedTextBox57.Mask = "00:00"
        Me.MaskedTextBox57.Name = "MaskedTextBox57"
        Me.MaskedTextBox57.ResetOnPrompt = False
        Me.MaskedTextBox57.ResetOnSpace = False
        Me.MaskedTextBox57.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox57.TabIndex = 10
        Me.MaskedTextBox57.TabStop = False
        Me.MaskedTextBox57.ValidatingType = GetType(Date)
        '
        'MaskedTextBox58
        '
        Me.MaskedTextBox58.AllowPromptAsInput = False
        Me.MaskedTextBox58.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox58.Location = New System.Drawing.Point(103, 75)
        Me.MaskedTextBox58.Mask = "00:00"
        Me.MaskedTextBox58.Name = "MaskedTextBox58"
        Me.MaskedTextBox58.ResetOnPrompt = False
        Me.MaskedTextBox58.ResetOnSpace = False
        Me.MaskedTextBox58.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox58.TabIndex = 10
        Me.MaskedTextBox58.TabStop = False
        Me.MaskedTextBox58.ValidatingType = GetType(Date)
        '
        'MaskedTextBox59
        '
        Me.MaskedTextBox59.AllowPromptAsInput = False
        Me.MaskedTextBox59.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox59.Location = New System.Drawing.Point(56, 339)
        Me.MaskedTextBox59.Mask = "00:00"
        Me.MaskedTextBox59.Name = "MaskedTextBox59"
        Me.MaskedTextBox59.ResetOnPrompt = False
        Me.MaskedTextBox59.ResetOnSpace = False
        Me.MaskedTextBox59.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox59.TabIndex = 9
        Me.MaskedTextBox59.TabStop = False
        Me.MaskedTextBox59.ValidatingType = GetType(Date)
        '
        'MaskedTextBox60
        '
        Me.MaskedTextBox60.AllowPromptAsInput = False
        Me.MaskedTextBox60.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox60.Location = New System.Drawing.Point(56, 75)
        Me.MaskedTextBox60.Mask = "00:00"
        Me.MaskedTextBox60.Name = "MaskedTextBox60"
        Me.MaskedTextBox60.ResetOnPrompt = False
        Me.MaskedTextBox60.ResetOnSpace = False
        Me.MaskedTextBox60.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox60.TabIndex = 9
        Me.MaskedTextBox60.TabStop = False
        Me.MaskedTextBox60.ValidatingType = GetType(Date)
        '
        'MaskedTextBox61
        '
        Me.MaskedTextBox61.AllowPromptAsInput = False
        Me.MaskedTextBox61.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox61.Location = New System.Drawing.Point(150, 317)
        Me.MaskedTextBox61.Mask = "00:00"
        Me.MaskedTextBox61.Name = "MaskedTextBox61"
        Me.MaskedTextBox61.ResetOnPrompt = False
        Me.MaskedTextBox61.ResetOnSpace = False
        Me.MaskedTextBox61.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox61.TabIndex = 8
        Me.MaskedTextBox61.TabStop = False
        Me.MaskedTextBox61.ValidatingType = GetType(Date)
        '
        'MaskedTextBox62
        '
        Me.MaskedTextBox62.AllowPromptAsInput = False
        Me.MaskedTextBox62.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox62.Location = New System.Drawing.Point(150, 53)
        Me.MaskedTextBox62.Mask = "00:00"
        Me.MaskedTextBox62.Name = "MaskedTextBox62"
        Me.MaskedTextBox62.ResetOnPrompt = False
        Me.MaskedTextBox62.ResetOnSpace = False
        Me.MaskedTextBox62.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox62.TabIndex = 8
        Me.MaskedTextBox62.TabStop = False
        Me.MaskedTextBox62.ValidatingType = GetType(Date)
        '
        'MaskedTextBox63
        '
        Me.MaskedTextBox63.AllowPromptAsInput = False
        Me.MaskedTextBox63.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox63.Location = New System.Drawing.Point(103, 317)
        Me.MaskedTextBox63.Mask = "00:00"
        Me.MaskedTextBox63.Name = "MaskedTextBox63"
        Me.MaskedTextBox63.ResetOnPrompt = False
        Me.MaskedTextBox63.ResetOnSpace = False
        Me.MaskedTextBox63.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox63.TabIndex = 7
        Me.MaskedTextBox63.TabStop = False
        Me.MaskedTextBox63.ValidatingType = GetType(Date)
        '
        'MaskedTextBox64
        '
        Me.MaskedTextBox64.AllowPromptAsInput = False
        Me.MaskedTextBox64.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox64.Location = New System.Drawing.Point(103, 53)
        Me.MaskedTextBox64.Mask = "00:00"
        Me.MaskedTextBox64.Name = "MaskedTextBox64"
        Me.MaskedTextBox64.ResetOnPrompt = False
        Me.MaskedTextBox64.ResetOnSpace = False
        Me.MaskedTextBox64.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox64.TabIndex = 7
        Me.MaskedTextBox64.TabStop = False
        Me.MaskedTextBox64.ValidatingType = GetType(Date)
        '
        'MaskedTextBox65
        '
        Me.MaskedTextBox65.AllowPromptAsInput = False
        Me.MaskedTextBox65.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox65.Location = New System.Drawing.Point(56, 317)
        Me.MaskedTextBox65.Mask = "00:00"
        Me.MaskedTextBox65.Name = "MaskedTextBox65"
        Me.MaskedTextBox65.ResetOnPrompt = False
        Me.MaskedTextBox65.ResetOnSpace = False
        Me.MaskedTextBox65.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox65.TabIndex = 6
        Me.MaskedTextBox65.TabStop = False
        Me.MaskedTextBox65.ValidatingType = GetType(Date)
        '
        'MaskedTextBox66
        '
        Me.MaskedTextBox66.AllowPromptAsInput = False
        Me.MaskedTextBox66.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox66.Location = New System.Drawing.Point(56, 53)
        Me.MaskedTextBox66.Mask = "00:00"
        Me.MaskedTextBox66.Name = "MaskedTextBox66"
        Me.MaskedTextBox66.ResetOnPrompt = False
        Me.MaskedTextBox66.ResetOnSpace = False
        Me.MaskedTextBox66.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox66.TabIndex = 6
        Me.MaskedTextBox66.TabStop = False
        Me.MaskedTextBox66.ValidatingType = GetType(Date)
        '
        'MaskedTextBox67
        '
        Me.MaskedTextBox67.AllowPromptAsInput = False
        Me.MaskedTextBox67.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox67.Location = New System.Drawing.Point(150, 295)
        Me.MaskedTextBox67.Mask = "00:00"
        Me.MaskedTextBox67.Name = "MaskedTextBox67"
        Me.MaskedTextBox67.ResetOnPrompt = False
        Me.MaskedTextBox67.ResetOnSpace = False
        Me.MaskedTextBox67.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox67.TabIndex = 5
        Me.MaskedTextBox67.TabStop = False
        Me.MaskedTextBox67.ValidatingType = GetType(Date)
        '
        'MaskedTextBox68
        '
        Me.MaskedTextBox68.AllowPromptAsInput = False
        Me.MaskedTextBox68.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox68.Location = New System.Drawing.Point(150, 31)
        Me.MaskedTextBox68.Mask = "00:00"
        Me.MaskedTextBox68.Name = "MaskedTextBox68"
        Me.MaskedTextBox68.ResetOnPrompt = False
        Me.MaskedTextBox68.ResetOnSpace = False
        Me.MaskedTextBox68.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox68.TabIndex = 5
        Me.MaskedTextBox68.TabStop = False
        Me.MaskedTextBox68.ValidatingType = GetType(Date)
        '
        'MaskedTextBox69
        '
        Me.MaskedTextBox69.AllowPromptAsInput = False
        Me.MaskedTextBox69.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox69.Location = New System.Drawing.Point(103, 295)
        Me.MaskedTextBox69.Mask = "00:00"
        Me.MaskedTextBox69.Name = "MaskedTextBox69"
        Me.MaskedTextBox69.RejectInputOnFirstFailure = True
        Me.MaskedTextBox69.ResetOnPrompt = False
        Me.MaskedTextBox69.ResetOnSpace = False
        Me.MaskedTextBox69.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox69.TabIndex = 4
        Me.MaskedTextBox69.TabStop = False
        Me.MaskedTextBox69.ValidatingType = GetType(Date)
        '
        'MaskedTextBox70
        '
        Me.MaskedTextBox70.AllowPromptAsInput = False
        Me.MaskedTextBox70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox70.Location = New System.Drawing.Point(103, 31)
        Me.MaskedTextBox70.Mask = "00:00"
        Me.MaskedTextBox70.Name = "MaskedTextBox70"
        Me.MaskedTextBox70.RejectInputOnFirstFailure = True
        Me.MaskedTextBox70.ResetOnPrompt = False
        Me.MaskedTextBox70.ResetOnSpace = False
        Me.MaskedTextBox70.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox70.TabIndex = 4
        Me.MaskedTextBox70.TabStop = False
        Me.MaskedTextBox70.ValidatingType = GetType(Date)
        '
        'MaskedTextBox71
        '
        Me.MaskedTextBox71.AllowPromptAsInput = False
        Me.MaskedTextBox71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox71.Location = New System.Drawing.Point(56, 295)
        Me.MaskedTextBox71.Mask = "00:00"
        Me.MaskedTextBox71.Name = "MaskedTextBox71"
        Me.MaskedTextBox71.ResetOnPrompt = False
        Me.MaskedTextBox71.ResetOnSpace = False
        Me.MaskedTextBox71.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox71.TabIndex = 3
        Me.MaskedTextBox71.TabStop = False
        Me.MaskedTextBox71.ValidatingType = GetType(Date)
        '
        'MaskedTextBox72
        '
        Me.MaskedTextBox72.AllowPromptAsInput = False
        Me.MaskedTextBox72.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox72.Location = New System.Drawing.Point(56, 31)
        Me.MaskedTextBox72.Mask = "00:00"
        Me.MaskedTextBox72.Name = "MaskedTextBox72"
        Me.MaskedTextBox72.ResetOnPrompt = False
        Me.MaskedTextBox72.ResetOnSpace = False
        Me.MaskedTextBox72.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox72.TabIndex = 3
        Me.MaskedTextBox72.TabStop = False
        Me.MaskedTextBox72.ValidatingType = GetType(Date)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtS243)
        Me.GroupBox1.Controls.Add(Me.txtS123)
        Me.GroupBox1.Controls.Add(Me.txtS242)
        Me.GroupBox1.Controls.Add(Me.txtS122)
        Me.GroupBox1.Controls.Add(Me.txtS241)
        Me.GroupBox1.Controls.Add(Me.txtS121)
        Me.GroupBox1.Controls.Add(Me.txtS233)
        Me.GroupBox1.Controls.Add(Me.txtS113)
        Me.GroupBox1.Controls.Add(Me.txtS232)
        Me.GroupBox1.Controls.Add(Me.txtS112)
        Me.GroupBox1.Controls.Add(Me.txtS231)
        Me.GroupBox1.Controls.Add(Me.txtS111)
        Me.GroupBox1.Controls.Add(Me.txtS223)
        Me.GroupBox1.Controls.Add(Me.txtS103)
        Me.GroupBox1.Controls.Add(Me.txtS222)
        Me.GroupBox1.Controls.Add(Me.txtS102)
        Me.GroupBox1.Controls.Add(Me.txtS221)
        Me.GroupBox1.Controls.Add(Me.txtS101)
        Me.GroupBox1.Controls.Add(Me.txtS213)
        Me.GroupBox1.Controls.Add(Me.txtS093)
        Me.GroupBox1.Controls.Add(Me.txtS212)
        Me.GroupBox1.Controls.Add(Me.txtS092)
        Me.GroupBox1.Controls.Add(Me.txtS211)
        Me.GroupBox1.Controls.Add(Me.txtS091)
        Me.GroupBox1.Controls.Add(Me.txtS203)
        Me.GroupBox1.Controls.Add(Me.txtS083)
        Me.GroupBox1.Controls.Add(Me.txtS202)
        Me.GroupBox1.Controls.Add(Me.txtS082)
        Me.GroupBox1.Controls.Add(Me.txtS201)
        Me.GroupBox1.Controls.Add(Me.txtS081)
        Me.GroupBox1.Controls.Add(Me.txtS193)
        Me.GroupBox1.Controls.Add(Me.txtS073)
        Me.GroupBox1.Controls.Add(Me.txtS192)
        Me.GroupBox1.Controls.Add(Me.txtS072)
        Me.GroupBox1.Controls.Add(Me.txtS191)
        Me.GroupBox1.Controls.Add(Me.txtS071)
        Me.GroupBox1.Controls.Add(Me.txtS183)
        Me.GroupBox1.Controls.Add(Me.txtS063)
        Me.GroupBox1.Controls.Add(Me.txtS182)
        Me.GroupBox1.Controls.Add(Me.txtS062)
        Me.GroupBox1.Controls.Add(Me.txtS181)
        Me.GroupBox1.Controls.Add(Me.txtS061)
        Me.GroupBox1.Controls.Add(Me.txtS173)
        Me.GroupBox1.Controls.Add(Me.txtS053)
        Me.GroupBox1.Controls.Add(Me.txtS172)
        Me.GroupBox1.Controls.Add(Me.txtS052)
        Me.GroupBox1.Controls.Add(Me.txtS171)
        Me.GroupBox1.Controls.Add(Me.txtS051)
        Me.GroupBox1.Controls.Add(Me.txtS163)
        Me.GroupBox1.Controls.Add(Me.txtS043)
        Me.GroupBox1.Controls.Add(Me.txtS162)
        Me.GroupBox1.Controls.Add(Me.txtS042)
        Me.GroupBox1.Controls.Add(Me.txtS161)
        Me.GroupBox1.Controls.Add(Me.txtS041)
        Me.GroupBox1.Controls.Add(Me.txtS153)
        Me.GroupBox1.Controls.Add(Me.txtS033)
        Me.GroupBox1.Controls.Add(Me.txtS152)
        Me.GroupBox1.Controls.Add(Me.txtS032)
        Me.GroupBox1.Controls.Add(Me.txtS151)
        Me.GroupBox1.Controls.Add(Me.txtS031)
        Me.GroupBox1.Controls.Add(Me.txtS143)
        Me.GroupBox1.Controls.Add(Me.txtS023)
        Me.GroupBox1.Controls.Add(Me.txtS142)
        Me.GroupBox1.Controls.Add(Me.txtS022)
        Me.GroupBox1.Controls.Add(Me.txtS141)
        Me.GroupBox1.Controls.Add(Me.txtS021)
        Me.GroupBox1.Controls.Add(Me.txtS133)
        Me.GroupBox1.Controls.Add(Me.MaskedTextBox145)
        Me.GroupBox1.Controls.Add(Me.txtS013)
        Me.GroupBox1.Controls.Add(Me.txtS132)
        Me.GroupBox1.Controls.Add(Me.txtS131)
        Me.GroupBox1.Controls.Add(Me.txtS011)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(145, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(190, 367)
        Me.GroupBox1.TabIndex = 54
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sabahçı"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label42.Location = New System.Drawing.Point(5, 542)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(48, 13)
        Me.Label42.TabIndex = 52
        Me.Label42.Text = "24. Ders"
        Me.Label42.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.Location = New System.Drawing.Point(5, 278)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 13)
        Me.Label15.TabIndex = 52
        Me.Label15.Text = "12. Ders"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label41.Location = New System.Drawing.Point(5, 520)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(48, 13)
        Me.Label41.TabIndex = 51
        Me.Label41.Text = "23. Ders"
        Me.Label41.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(5, 256)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 13)
        Me.Label14.TabIndex = 51
        Me.Label14.Text = "11. Ders"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label40.Location = New System.Drawing.Point(5, 498)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(48, 13)
        Me.Label40.TabIndex = 50
        Me.Label40.Text = "22. Ders"
        Me.Label40.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 234)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 13)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "10. Ders"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label39.Location = New System.Drawing.Point(5, 476)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(48, 13)
        Me.Label39.TabIndex = 49
        Me.Label39.Text = "21. Ders"
        Me.Label39.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 212)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 13)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "09. Ders"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label38.Location = New System.Drawing.Point(5, 454)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 13)
        Me.Label38.TabIndex = 48
        Me.Label38.Text = "20. Ders"
        Me.Label38.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 190)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "08. Ders"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label37.Location = New System.Drawing.Point(5, 432)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 13)
        Me.Label37.TabIndex = 47
        Me.Label37.Text = "19. Ders"
        Me.Label37.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 168)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 13)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "07. Ders"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label36.Location = New System.Drawing.Point(5, 410)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(48, 13)
        Me.Label36.TabIndex = 46
        Me.Label36.Text = "18. Ders"
        Me.Label36.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(5, 146)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 13)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "06. Ders"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label35.Location = New System.Drawing.Point(5, 388)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(48, 13)
        Me.Label35.TabIndex = 45
        Me.Label35.Text = "17. Ders"
        Me.Label35.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 124)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "05. Ders"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label34.Location = New System.Drawing.Point(5, 366)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(48, 13)
        Me.Label34.TabIndex = 44
        Me.Label34.Text = "16. Ders"
        Me.Label34.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "04. Ders"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label33.Location = New System.Drawing.Point(5, 344)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 13)
        Me.Label33.TabIndex = 43
        Me.Label33.Text = "15. Ders"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "03. Ders"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label32.Location = New System.Drawing.Point(5, 322)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 13)
        Me.Label32.TabIndex = 42
        Me.Label32.Text = "14. Ders"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "02. Ders"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label31.Location = New System.Drawing.Point(5, 300)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(48, 13)
        Me.Label31.TabIndex = 41
        Me.Label31.Text = "13. Ders"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "01. Ders"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(153, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Çıkış"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(95, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Öğretmen"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(53, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Öğrenci"
        '
        'txtS243
        '
        Me.txtS243.AllowPromptAsInput = False
        Me.txtS243.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS243.Location = New System.Drawing.Point(150, 537)
        Me.txtS243.Mask = "00:00"
        Me.txtS243.Name = "txtS243"
        Me.txtS243.ResetOnPrompt = False
        Me.txtS243.ResetOnSpace = False
        Me.txtS243.Size = New System.Drawing.Size(36, 21)
        Me.txtS243.TabIndex = 39
        Me.txtS243.TabStop = False
        Me.txtS243.ValidatingType = GetType(Date)
        Me.txtS243.Visible = False
        '
        'txtS123
        '
        Me.txtS123.AllowPromptAsInput = False
        Me.txtS123.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS123.Location = New System.Drawing.Point(150, 273)
        Me.txtS123.Mask = "00:00"
        Me.txtS123.Name = "txtS123"
        Me.txtS123.ResetOnPrompt = False
        Me.txtS123.ResetOnSpace = False
        Me.txtS123.Size = New System.Drawing.Size(36, 21)
        Me.txtS123.TabIndex = 39
        Me.txtS123.TabStop = False
        Me.txtS123.ValidatingType = GetType(Date)
        '
        'txtS242
        '
        Me.txtS242.AllowPromptAsInput = False
        Me.txtS242.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS242.Location = New System.Drawing.Point(103, 537)
        Me.txtS242.Mask = "00:00"
        Me.txtS242.Name = "txtS242"
        Me.txtS242.ResetOnPrompt = False
        Me.txtS242.ResetOnSpace = False
        Me.txtS242.Size = New System.Drawing.Size(36, 21)
        Me.txtS242.TabIndex = 38
        Me.txtS242.TabStop = False
        Me.txtS242.ValidatingType = GetType(Date)
        Me.txtS242.Visible = False
        '
        'txtS122
        '
        Me.txtS122.AllowPromptAsInput = False
        Me.txtS122.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS122.Location = New System.Drawing.Point(103, 273)
        Me.txtS122.Mask = "00:00"
        Me.txtS122.Name = "txtS122"
        Me.txtS122.ResetOnPrompt = False
        Me.txtS122.ResetOnSpace = False
        Me.txtS122.Size = New System.Drawing.Size(36, 21)
        Me.txtS122.TabIndex = 38
        Me.txtS122.TabStop = False
        Me.txtS122.ValidatingType = GetType(Date)
        '
        'txtS241
        '
        Me.txtS241.AllowPromptAsInput = False
        Me.txtS241.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS241.Location = New System.Drawing.Point(56, 537)
        Me.txtS241.Mask = "00:00"
        Me.txtS241.Name = "txtS241"
        Me.txtS241.ResetOnPrompt = False
        Me.txtS241.ResetOnSpace = False
        Me.txtS241.Size = New System.Drawing.Size(36, 21)
        Me.txtS241.TabIndex = 37
        Me.txtS241.TabStop = False
        Me.txtS241.ValidatingType = GetType(Date)
        Me.txtS241.Visible = False
        '
        'txtS121
        '
        Me.txtS121.AllowPromptAsInput = False
        Me.txtS121.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS121.Location = New System.Drawing.Point(56, 273)
        Me.txtS121.Mask = "00:00"
        Me.txtS121.Name = "txtS121"
        Me.txtS121.ResetOnPrompt = False
        Me.txtS121.ResetOnSpace = False
        Me.txtS121.Size = New System.Drawing.Size(36, 21)
        Me.txtS121.TabIndex = 37
        Me.txtS121.TabStop = False
        Me.txtS121.ValidatingType = GetType(Date)
        '
        'txtS233
        '
        Me.txtS233.AllowPromptAsInput = False
        Me.txtS233.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS233.Location = New System.Drawing.Point(150, 515)
        Me.txtS233.Mask = "00:00"
        Me.txtS233.Name = "txtS233"
        Me.txtS233.ResetOnPrompt = False
        Me.txtS233.ResetOnSpace = False
        Me.txtS233.Size = New System.Drawing.Size(36, 21)
        Me.txtS233.TabIndex = 36
        Me.txtS233.TabStop = False
        Me.txtS233.ValidatingType = GetType(Date)
        Me.txtS233.Visible = False
        '
        'txtS113
        '
        Me.txtS113.AllowPromptAsInput = False
        Me.txtS113.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS113.Location = New System.Drawing.Point(150, 251)
        Me.txtS113.Mask = "00:00"
        Me.txtS113.Name = "txtS113"
        Me.txtS113.ResetOnPrompt = False
        Me.txtS113.ResetOnSpace = False
        Me.txtS113.Size = New System.Drawing.Size(36, 21)
        Me.txtS113.TabIndex = 36
        Me.txtS113.TabStop = False
        Me.txtS113.ValidatingType = GetType(Date)
        '
        'txtS232
        '
        Me.txtS232.AllowPromptAsInput = False
        Me.txtS232.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS232.Location = New System.Drawing.Point(103, 515)
        Me.txtS232.Mask = "00:00"
        Me.txtS232.Name = "txtS232"
        Me.txtS232.ResetOnPrompt = False
        Me.txtS232.ResetOnSpace = False
        Me.txtS232.Size = New System.Drawing.Size(36, 21)
        Me.txtS232.TabIndex = 35
        Me.txtS232.TabStop = False
        Me.txtS232.ValidatingType = GetType(Date)
        Me.txtS232.Visible = False
        '
        'txtS112
        '
        Me.txtS112.AllowPromptAsInput = False
        Me.txtS112.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS112.Location = New System.Drawing.Point(103, 251)
        Me.txtS112.Mask = "00:00"
        Me.txtS112.Name = "txtS112"
        Me.txtS112.ResetOnPrompt = False
        Me.txtS112.ResetOnSpace = False
        Me.txtS112.Size = New System.Drawing.Size(36, 21)
        Me.txtS112.TabIndex = 35
        Me.txtS112.TabStop = False
        Me.txtS112.ValidatingType = GetType(Date)
        '
        'txtS231
        '
        Me.txtS231.AllowPromptAsInput = False
        Me.txtS231.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS231.Location = New System.Drawing.Point(56, 515)
        Me.txtS231.Mask = "00:00"
        Me.txtS231.Name = "txtS231"
        Me.txtS231.ResetOnPrompt = False
        Me.txtS231.ResetOnSpace = False
        Me.txtS231.Size = New System.Drawing.Size(36, 21)
        Me.txtS231.TabIndex = 34
        Me.txtS231.TabStop = False
        Me.txtS231.ValidatingType = GetType(Date)
        Me.txtS231.Visible = False
        '
        'txtS111
        '
        Me.txtS111.AllowPromptAsInput = False
        Me.txtS111.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS111.Location = New System.Drawing.Point(56, 251)
        Me.txtS111.Mask = "00:00"
        Me.txtS111.Name = "txtS111"
        Me.txtS111.ResetOnPrompt = False
        Me.txtS111.ResetOnSpace = False
        Me.txtS111.Size = New System.Drawing.Size(36, 21)
        Me.txtS111.TabIndex = 34
        Me.txtS111.TabStop = False
        Me.txtS111.ValidatingType = GetType(Date)
        '
        'txtS223
        '
        Me.txtS223.AllowPromptAsInput = False
        Me.txtS223.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS223.Location = New System.Drawing.Point(150, 493)
        Me.txtS223.Mask = "00:00"
        Me.txtS223.Name = "txtS223"
        Me.txtS223.ResetOnPrompt = False
        Me.txtS223.ResetOnSpace = False
        Me.txtS223.Size = New System.Drawing.Size(36, 21)
        Me.txtS223.TabIndex = 33
        Me.txtS223.TabStop = False
        Me.txtS223.ValidatingType = GetType(Date)
        Me.txtS223.Visible = False
        '
        'txtS103
        '
        Me.txtS103.AllowPromptAsInput = False
        Me.txtS103.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS103.Location = New System.Drawing.Point(150, 229)
        Me.txtS103.Mask = "00:00"
        Me.txtS103.Name = "txtS103"
        Me.txtS103.ResetOnPrompt = False
        Me.txtS103.ResetOnSpace = False
        Me.txtS103.Size = New System.Drawing.Size(36, 21)
        Me.txtS103.TabIndex = 33
        Me.txtS103.TabStop = False
        Me.txtS103.ValidatingType = GetType(Date)
        '
        'txtS222
        '
        Me.txtS222.AllowPromptAsInput = False
        Me.txtS222.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS222.Location = New System.Drawing.Point(103, 493)
        Me.txtS222.Mask = "00:00"
        Me.txtS222.Name = "txtS222"
        Me.txtS222.RejectInputOnFirstFailure = True
        Me.txtS222.ResetOnPrompt = False
        Me.txtS222.ResetOnSpace = False
        Me.txtS222.Size = New System.Drawing.Size(36, 21)
        Me.txtS222.TabIndex = 32
        Me.txtS222.TabStop = False
        Me.txtS222.ValidatingType = GetType(Date)
        Me.txtS222.Visible = False
        '
        'txtS102
        '
        Me.txtS102.AllowPromptAsInput = False
        Me.txtS102.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS102.Location = New System.Drawing.Point(103, 229)
        Me.txtS102.Mask = "00:00"
        Me.txtS102.Name = "txtS102"
        Me.txtS102.RejectInputOnFirstFailure = True
        Me.txtS102.ResetOnPrompt = False
        Me.txtS102.ResetOnSpace = False
        Me.txtS102.Size = New System.Drawing.Size(36, 21)
        Me.txtS102.TabIndex = 32
        Me.txtS102.TabStop = False
        Me.txtS102.ValidatingType = GetType(Date)
        '
        'txtS221
        '
        Me.txtS221.AllowPromptAsInput = False
        Me.txtS221.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS221.Location = New System.Drawing.Point(56, 493)
        Me.txtS221.Mask = "00:00"
        Me.txtS221.Name = "txtS221"
        Me.txtS221.ResetOnPrompt = False
        Me.txtS221.ResetOnSpace = False
        Me.txtS221.Size = New System.Drawing.Size(36, 21)
        Me.txtS221.TabIndex = 31
        Me.txtS221.TabStop = False
        Me.txtS221.ValidatingType = GetType(Date)
        Me.txtS221.Visible = False
        '
        'txtS101
        '
        Me.txtS101.AllowPromptAsInput = False
        Me.txtS101.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS101.Location = New System.Drawing.Point(56, 229)
        Me.txtS101.Mask = "00:00"
        Me.txtS101.Name = "txtS101"
        Me.txtS101.ResetOnPrompt = False
        Me.txtS101.ResetOnSpace = False
        Me.txtS101.Size = New System.Drawing.Size(36, 21)
        Me.txtS101.TabIndex = 31
        Me.txtS101.TabStop = False
        Me.txtS101.ValidatingType = GetType(Date)
        '
        'txtS213
        '
        Me.txtS213.AllowPromptAsInput = False
        Me.txtS213.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS213.Location = New System.Drawing.Point(150, 471)
        Me.txtS213.Mask = "00:00"
        Me.txtS213.Name = "txtS213"
        Me.txtS213.ResetOnPrompt = False
        Me.txtS213.ResetOnSpace = False
        Me.txtS213.Size = New System.Drawing.Size(36, 21)
        Me.txtS213.TabIndex = 30
        Me.txtS213.TabStop = False
        Me.txtS213.ValidatingType = GetType(Date)
        Me.txtS213.Visible = False
        '
        'txtS093
        '
        Me.txtS093.AllowPromptAsInput = False
        Me.txtS093.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS093.Location = New System.Drawing.Point(150, 207)
        Me.txtS093.Mask = "00:00"
        Me.txtS093.Name = "txtS093"
        Me.txtS093.ResetOnPrompt = False
        Me.txtS093.ResetOnSpace = False
        Me.txtS093.Size = New System.Drawing.Size(36, 21)
        Me.txtS093.TabIndex = 30
        Me.txtS093.TabStop = False
        Me.txtS093.ValidatingType = GetType(Date)
        '
        'txtS212
        '
        Me.txtS212.AllowPromptAsInput = False
        Me.txtS212.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS212.Location = New System.Drawing.Point(103, 471)
        Me.txtS212.Mask = "00:00"
        Me.txtS212.Name = "txtS212"
        Me.txtS212.ResetOnPrompt = False
        Me.txtS212.ResetOnSpace = False
        Me.txtS212.Size = New System.Drawing.Size(36, 21)
        Me.txtS212.TabIndex = 29
        Me.txtS212.TabStop = False
        Me.txtS212.ValidatingType = GetType(Date)
        Me.txtS212.Visible = False
        '
        'txtS092
        '
        Me.txtS092.AllowPromptAsInput = False
        Me.txtS092.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS092.Location = New System.Drawing.Point(103, 207)
        Me.txtS092.Mask = "00:00"
        Me.txtS092.Name = "txtS092"
        Me.txtS092.ResetOnPrompt = False
        Me.txtS092.ResetOnSpace = False
        Me.txtS092.Size = New System.Drawing.Size(36, 21)
        Me.txtS092.TabIndex = 29
        Me.txtS092.TabStop = False
        Me.txtS092.ValidatingType = GetType(Date)
        '
        'txtS211
        '
        Me.txtS211.AllowPromptAsInput = False
        Me.txtS211.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS211.Location = New System.Drawing.Point(56, 471)
        Me.txtS211.Mask = "00:00"
        Me.txtS211.Name = "txtS211"
        Me.txtS211.ResetOnPrompt = False
        Me.txtS211.ResetOnSpace = False
        Me.txtS211.Size = New System.Drawing.Size(36, 21)
        Me.txtS211.TabIndex = 28
        Me.txtS211.TabStop = False
        Me.txtS211.ValidatingType = GetType(Date)
        Me.txtS211.Visible = False
        '
        'txtS091
        '
        Me.txtS091.AllowPromptAsInput = False
        Me.txtS091.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS091.Location = New System.Drawing.Point(56, 207)
        Me.txtS091.Mask = "00:00"
        Me.txtS091.Name = "txtS091"
        Me.txtS091.ResetOnPrompt = False
        Me.txtS091.ResetOnSpace = False
        Me.txtS091.Size = New System.Drawing.Size(36, 21)
        Me.txtS091.TabIndex = 28
        Me.txtS091.TabStop = False
        Me.txtS091.ValidatingType = GetType(Date)
        '
        'txtS203
        '
        Me.txtS203.AllowPromptAsInput = False
        Me.txtS203.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS203.Location = New System.Drawing.Point(150, 449)
        Me.txtS203.Mask = "00:00"
        Me.txtS203.Name = "txtS203"
        Me.txtS203.ResetOnPrompt = False
        Me.txtS203.ResetOnSpace = False
        Me.txtS203.Size = New System.Drawing.Size(36, 21)
        Me.txtS203.TabIndex = 27
        Me.txtS203.TabStop = False
        Me.txtS203.ValidatingType = GetType(Date)
        Me.txtS203.Visible = False
        '
        'txtS083
        '
        Me.txtS083.AllowPromptAsInput = False
        Me.txtS083.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS083.Location = New System.Drawing.Point(150, 185)
        Me.txtS083.Mask = "00:00"
        Me.txtS083.Name = "txtS083"
        Me.txtS083.ResetOnPrompt = False
        Me.txtS083.ResetOnSpace = False
        Me.txtS083.Size = New System.Drawing.Size(36, 21)
        Me.txtS083.TabIndex = 27
        Me.txtS083.TabStop = False
        Me.txtS083.ValidatingType = GetType(Date)
        '
        'txtS202
        '
        Me.txtS202.AllowPromptAsInput = False
        Me.txtS202.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS202.Location = New System.Drawing.Point(103, 449)
        Me.txtS202.Mask = "00:00"
        Me.txtS202.Name = "txtS202"
        Me.txtS202.ResetOnPrompt = False
        Me.txtS202.ResetOnSpace = False
        Me.txtS202.Size = New System.Drawing.Size(36, 21)
        Me.txtS202.TabIndex = 26
        Me.txtS202.TabStop = False
        Me.txtS202.ValidatingType = GetType(Date)
        Me.txtS202.Visible = False
        '
        'txtS082
        '
        Me.txtS082.AllowPromptAsInput = False
        Me.txtS082.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS082.Location = New System.Drawing.Point(103, 185)
        Me.txtS082.Mask = "00:00"
        Me.txtS082.Name = "txtS082"
        Me.txtS082.ResetOnPrompt = False
        Me.txtS082.ResetOnSpace = False
        Me.txtS082.Size = New System.Drawing.Size(36, 21)
        Me.txtS082.TabIndex = 26
        Me.txtS082.TabStop = False
        Me.txtS082.ValidatingType = GetType(Date)
        '
        'txtS201
        '
        Me.txtS201.AllowPromptAsInput = False
        Me.txtS201.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS201.Location = New System.Drawing.Point(56, 449)
        Me.txtS201.Mask = "00:00"
        Me.txtS201.Name = "txtS201"
        Me.txtS201.ResetOnPrompt = False
        Me.txtS201.ResetOnSpace = False
        Me.txtS201.Size = New System.Drawing.Size(36, 21)
        Me.txtS201.TabIndex = 25
        Me.txtS201.TabStop = False
        Me.txtS201.ValidatingType = GetType(Date)
        Me.txtS201.Visible = False
        '
        'txtS081
        '
        Me.txtS081.AllowPromptAsInput = False
        Me.txtS081.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS081.Location = New System.Drawing.Point(56, 185)
        Me.txtS081.Mask = "00:00"
        Me.txtS081.Name = "txtS081"
        Me.txtS081.ResetOnPrompt = False
        Me.txtS081.ResetOnSpace = False
        Me.txtS081.Size = New System.Drawing.Size(36, 21)
        Me.txtS081.TabIndex = 25
        Me.txtS081.TabStop = False
        Me.txtS081.ValidatingType = GetType(Date)
        '
        'txtS193
        '
        Me.txtS193.AllowPromptAsInput = False
        Me.txtS193.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS193.Location = New System.Drawing.Point(150, 427)
        Me.txtS193.Mask = "00:00"
        Me.txtS193.Name = "txtS193"
        Me.txtS193.ResetOnPrompt = False
        Me.txtS193.ResetOnSpace = False
        Me.txtS193.Size = New System.Drawing.Size(36, 21)
        Me.txtS193.TabIndex = 24
        Me.txtS193.TabStop = False
        Me.txtS193.ValidatingType = GetType(Date)
        Me.txtS193.Visible = False
        '
        'txtS073
        '
        Me.txtS073.AllowPromptAsInput = False
        Me.txtS073.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS073.Location = New System.Drawing.Point(150, 163)
        Me.txtS073.Mask = "00:00"
        Me.txtS073.Name = "txtS073"
        Me.txtS073.ResetOnPrompt = False
        Me.txtS073.ResetOnSpace = False
        Me.txtS073.Size = New System.Drawing.Size(36, 21)
        Me.txtS073.TabIndex = 24
        Me.txtS073.TabStop = False
        Me.txtS073.ValidatingType = GetType(Date)
        '
        'txtS192
        '
        Me.txtS192.AllowPromptAsInput = False
        Me.txtS192.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS192.Location = New System.Drawing.Point(103, 427)
        Me.txtS192.Mask = "00:00"
        Me.txtS192.Name = "txtS192"
        Me.txtS192.RejectInputOnFirstFailure = True
        Me.txtS192.ResetOnPrompt = False
        Me.txtS192.ResetOnSpace = False
        Me.txtS192.Size = New System.Drawing.Size(36, 21)
        Me.txtS192.TabIndex = 23
        Me.txtS192.TabStop = False
        Me.txtS192.ValidatingType = GetType(Date)
        Me.txtS192.Visible = False
        '
        'txtS072
        '
        Me.txtS072.AllowPromptAsInput = False
        Me.txtS072.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS072.Location = New System.Drawing.Point(103, 163)
        Me.txtS072.Mask = "00:00"
        Me.txtS072.Name = "txtS072"
        Me.txtS072.RejectInputOnFirstFailure = True
        Me.txtS072.ResetOnPrompt = False
        Me.txtS072.ResetOnSpace = False
        Me.txtS072.Size = New System.Drawing.Size(36, 21)
        Me.txtS072.TabIndex = 23
        Me.txtS072.TabStop = False
        Me.txtS072.ValidatingType = GetType(Date)
        '
        'txtS191
        '
        Me.txtS191.AllowPromptAsInput = False
        Me.txtS191.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS191.Location = New System.Drawing.Point(56, 427)
        Me.txtS191.Mask = "00:00"
        Me.txtS191.Name = "txtS191"
        Me.txtS191.ResetOnPrompt = False
        Me.txtS191.ResetOnSpace = False
        Me.txtS191.Size = New System.Drawing.Size(36, 21)
        Me.txtS191.TabIndex = 22
        Me.txtS191.TabStop = False
        Me.txtS191.ValidatingType = GetType(Date)
        Me.txtS191.Visible = False
        '
        'txtS071
        '
        Me.txtS071.AllowPromptAsInput = False
        Me.txtS071.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS071.Location = New System.Drawing.Point(56, 163)
        Me.txtS071.Mask = "00:00"
        Me.txtS071.Name = "txtS071"
        Me.txtS071.ResetOnPrompt = False
        Me.txtS071.ResetOnSpace = False
        Me.txtS071.Size = New System.Drawing.Size(36, 21)
        Me.txtS071.TabIndex = 22
        Me.txtS071.TabStop = False
        Me.txtS071.ValidatingType = GetType(Date)
        '
        'txtS183
        '
        Me.txtS183.AllowPromptAsInput = False
        Me.txtS183.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS183.Location = New System.Drawing.Point(150, 405)
        Me.txtS183.Mask = "00:00"
        Me.txtS183.Name = "txtS183"
        Me.txtS183.ResetOnPrompt = False
        Me.txtS183.ResetOnSpace = False
        Me.txtS183.Size = New System.Drawing.Size(36, 21)
        Me.txtS183.TabIndex = 21
        Me.txtS183.TabStop = False
        Me.txtS183.ValidatingType = GetType(Date)
        Me.txtS183.Visible = False
        '
        'txtS063
        '
        Me.txtS063.AllowPromptAsInput = False
        Me.txtS063.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS063.Location = New System.Drawing.Point(150, 141)
        Me.txtS063.Mask = "00:00"
        Me.txtS063.Name = "txtS063"
        Me.txtS063.ResetOnPrompt = False
        Me.txtS063.ResetOnSpace = False
        Me.txtS063.Size = New System.Drawing.Size(36, 21)
        Me.txtS063.TabIndex = 21
        Me.txtS063.TabStop = False
        Me.txtS063.ValidatingType = GetType(Date)
        '
        'txtS182
        '
        Me.txtS182.AllowPromptAsInput = False
        Me.txtS182.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS182.Location = New System.Drawing.Point(103, 405)
        Me.txtS182.Mask = "00:00"
        Me.txtS182.Name = "txtS182"
        Me.txtS182.ResetOnPrompt = False
        Me.txtS182.ResetOnSpace = False
        Me.txtS182.Size = New System.Drawing.Size(36, 21)
        Me.txtS182.TabIndex = 20
        Me.txtS182.TabStop = False
        Me.txtS182.ValidatingType = GetType(Date)
        Me.txtS182.Visible = False
        '
        'txtS062
        '
        Me.txtS062.AllowPromptAsInput = False
        Me.txtS062.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS062.Location = New System.Drawing.Point(103, 141)
        Me.txtS062.Mask = "00:00"
        Me.txtS062.Name = "txtS062"
        Me.txtS062.ResetOnPrompt = False
        Me.txtS062.ResetOnSpace = False
        Me.txtS062.Size = New System.Drawing.Size(36, 21)
        Me.txtS062.TabIndex = 20
        Me.txtS062.TabStop = False
        Me.txtS062.ValidatingType = GetType(Date)
        '
        'txtS181
        '
        Me.txtS181.AllowPromptAsInput = False
        Me.txtS181.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS181.Location = New System.Drawing.Point(56, 405)
        Me.txtS181.Mask = "00:00"
        Me.txtS181.Name = "txtS181"
        Me.txtS181.ResetOnPrompt = False
        Me.txtS181.ResetOnSpace = False
        Me.txtS181.Size = New System.Drawing.Size(36, 21)
        Me.txtS181.TabIndex = 19
        Me.txtS181.TabStop = False
        Me.txtS181.ValidatingType = GetType(Date)
        Me.txtS181.Visible = False
        '
        'txtS061
        '
        Me.txtS061.AllowPromptAsInput = False
        Me.txtS061.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS061.Location = New System.Drawing.Point(56, 141)
        Me.txtS061.Mask = "00:00"
        Me.txtS061.Name = "txtS061"
        Me.txtS061.ResetOnPrompt = False
        Me.txtS061.ResetOnSpace = False
        Me.txtS061.Size = New System.Drawing.Size(36, 21)
        Me.txtS061.TabIndex = 19
        Me.txtS061.TabStop = False
        Me.txtS061.ValidatingType = GetType(Date)
        '
        'txtS173
        '
        Me.txtS173.AllowPromptAsInput = False
        Me.txtS173.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS173.Location = New System.Drawing.Point(150, 383)
        Me.txtS173.Mask = "00:00"
        Me.txtS173.Name = "txtS173"
        Me.txtS173.ResetOnPrompt = False
        Me.txtS173.ResetOnSpace = False
        Me.txtS173.Size = New System.Drawing.Size(36, 21)
        Me.txtS173.TabIndex = 18
        Me.txtS173.TabStop = False
        Me.txtS173.ValidatingType = GetType(Date)
        Me.txtS173.Visible = False
        '
        'txtS053
        '
        Me.txtS053.AllowPromptAsInput = False
        Me.txtS053.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS053.Location = New System.Drawing.Point(150, 119)
        Me.txtS053.Mask = "00:00"
        Me.txtS053.Name = "txtS053"
        Me.txtS053.ResetOnPrompt = False
        Me.txtS053.ResetOnSpace = False
        Me.txtS053.Size = New System.Drawing.Size(36, 21)
        Me.txtS053.TabIndex = 18
        Me.txtS053.TabStop = False
        Me.txtS053.ValidatingType = GetType(Date)
        '
        'txtS172
        '
        Me.txtS172.AllowPromptAsInput = False
        Me.txtS172.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS172.Location = New System.Drawing.Point(103, 383)
        Me.txtS172.Mask = "00:00"
        Me.txtS172.Name = "txtS172"
        Me.txtS172.ResetOnPrompt = False
        Me.txtS172.ResetOnSpace = False
        Me.txtS172.Size = New System.Drawing.Size(36, 21)
        Me.txtS172.TabIndex = 17
        Me.txtS172.TabStop = False
        Me.txtS172.ValidatingType = GetType(Date)
        Me.txtS172.Visible = False
        '
        'txtS052
        '
        Me.txtS052.AllowPromptAsInput = False
        Me.txtS052.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS052.Location = New System.Drawing.Point(103, 119)
        Me.txtS052.Mask = "00:00"
        Me.txtS052.Name = "txtS052"
        Me.txtS052.ResetOnPrompt = False
        Me.txtS052.ResetOnSpace = False
        Me.txtS052.Size = New System.Drawing.Size(36, 21)
        Me.txtS052.TabIndex = 17
        Me.txtS052.TabStop = False
        Me.txtS052.ValidatingType = GetType(Date)
        '
        'txtS171
        '
        Me.txtS171.AllowPromptAsInput = False
        Me.txtS171.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS171.Location = New System.Drawing.Point(56, 383)
        Me.txtS171.Mask = "00:00"
        Me.txtS171.Name = "txtS171"
        Me.txtS171.ResetOnPrompt = False
        Me.txtS171.ResetOnSpace = False
        Me.txtS171.Size = New System.Drawing.Size(36, 21)
        Me.txtS171.TabIndex = 16
        Me.txtS171.TabStop = False
        Me.txtS171.ValidatingType = GetType(Date)
        Me.txtS171.Visible = False
        '
        'txtS051
        '
        Me.txtS051.AllowPromptAsInput = False
        Me.txtS051.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS051.Location = New System.Drawing.Point(56, 119)
        Me.txtS051.Mask = "00:00"
        Me.txtS051.Name = "txtS051"
        Me.txtS051.ResetOnPrompt = False
        Me.txtS051.ResetOnSpace = False
        Me.txtS051.Size = New System.Drawing.Size(36, 21)
        Me.txtS051.TabIndex = 16
        Me.txtS051.TabStop = False
        Me.txtS051.ValidatingType = GetType(Date)
        '
        'txtS163
        '
        Me.txtS163.AllowPromptAsInput = False
        Me.txtS163.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS163.Location = New System.Drawing.Point(150, 361)
        Me.txtS163.Mask = "00:00"
        Me.txtS163.Name = "txtS163"
        Me.txtS163.ResetOnPrompt = False
        Me.txtS163.ResetOnSpace = False
        Me.txtS163.Size = New System.Drawing.Size(36, 21)
        Me.txtS163.TabIndex = 15
        Me.txtS163.TabStop = False
        Me.txtS163.ValidatingType = GetType(Date)
        Me.txtS163.Visible = False
        '
        'txtS043
        '
        Me.txtS043.AllowPromptAsInput = False
        Me.txtS043.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS043.Location = New System.Drawing.Point(150, 97)
        Me.txtS043.Mask = "00:00"
        Me.txtS043.Name = "txtS043"
        Me.txtS043.ResetOnPrompt = False
        Me.txtS043.ResetOnSpace = False
        Me.txtS043.Size = New System.Drawing.Size(36, 21)
        Me.txtS043.TabIndex = 15
        Me.txtS043.TabStop = False
        Me.txtS043.ValidatingType = GetType(Date)
        '
        'txtS162
        '
        Me.txtS162.AllowPromptAsInput = False
        Me.txtS162.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS162.Location = New System.Drawing.Point(103, 361)
        Me.txtS162.Mask = "00:00"
        Me.txtS162.Name = "txtS162"
        Me.txtS162.RejectInputOnFirstFailure = True
        Me.txtS162.ResetOnPrompt = False
        Me.txtS162.ResetOnSpace = False
        Me.txtS162.Size = New System.Drawing.Size(36, 21)
        Me.txtS162.TabIndex = 14
        Me.txtS162.TabStop = False
        Me.txtS162.ValidatingType = GetType(Date)
        Me.txtS162.Visible = False
        '
        'txtS042
        '
        Me.txtS042.AllowPromptAsInput = False
        Me.txtS042.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS042.Location = New System.Drawing.Point(103, 97)
        Me.txtS042.Mask = "00:00"
        Me.txtS042.Name = "txtS042"
        Me.txtS042.RejectInputOnFirstFailure = True
        Me.txtS042.ResetOnPrompt = False
        Me.txtS042.ResetOnSpace = False
        Me.txtS042.Size = New System.Drawing.Size(36, 21)
        Me.txtS042.TabIndex = 14
        Me.txtS042.TabStop = False
        Me.txtS042.ValidatingType = GetType(Date)
        '
        'txtS161
        '
        Me.txtS161.AllowPromptAsInput = False
        Me.txtS161.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS161.Location = New System.Drawing.Point(56, 361)
        Me.txtS161.Mask = "00:00"
        Me.txtS161.Name = "txtS161"
        Me.txtS161.ResetOnPrompt = False
        Me.txtS161.ResetOnSpace = False
        Me.txtS161.Size = New System.Drawing.Size(36, 21)
        Me.txtS161.TabIndex = 13
        Me.txtS161.TabStop = False
        Me.txtS161.ValidatingType = GetType(Date)
        Me.txtS161.Visible = False
        '
        'txtS041
        '
        Me.txtS041.AllowPromptAsInput = False
        Me.txtS041.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS041.Location = New System.Drawing.Point(56, 97)
        Me.txtS041.Mask = "00:00"
        Me.txtS041.Name = "txtS041"
        Me.txtS041.ResetOnPrompt = False
        Me.txtS041.ResetOnSpace = False
        Me.txtS041.Size = New System.Drawing.Size(36, 21)
        Me.txtS041.TabIndex = 13
        Me.txtS041.TabStop = False
        Me.txtS041.ValidatingType = GetType(Date)
        '
        'txtS153
        '
        Me.txtS153.AllowPromptAsInput = False
        Me.txtS153.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS153.Location = New System.Drawing.Point(150, 339)
        Me.txtS153.Mask = "00:00"
        Me.txtS153.Name = "txtS153"
        Me.txtS153.ResetOnPrompt = False
        Me.txtS153.ResetOnSpace = False
        Me.txtS153.Size = New System.Drawing.Size(36, 21)
        Me.txtS153.TabIndex = 11
        Me.txtS153.TabStop = False
        Me.txtS153.ValidatingType = GetType(Date)
        '
        'txtS033
        '
        Me.txtS033.AllowPromptAsInput = False
        Me.txtS033.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS033.Location = New System.Drawing.Point(150, 75)
        Me.txtS033.Mask = "00:00"
        Me.txtS033.Name = "txtS033"
        Me.txtS033.ResetOnPrompt = False
        Me.txtS033.ResetOnSpace = False
        Me.txtS033.Size = New System.Drawing.Size(36, 21)
        Me.txtS033.TabIndex = 11
        Me.txtS033.TabStop = False
        Me.txtS033.ValidatingType = GetType(Date)
        '
        'txtS152
        '
        Me.txtS152.AllowPromptAsInput = False
        Me.txtS152.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS152.Location = New System.Drawing.Point(103, 339)
        Me.txtS152.Mask = "00:00"
        Me.txtS152.Name = "txtS152"
        Me.txtS152.ResetOnPrompt = False
        Me.txtS152.ResetOnSpace = False
        Me.txtS152.Size = New System.Drawing.Size(36, 21)
        Me.txtS152.TabIndex = 10
        Me.txtS152.TabStop = False
        Me.txtS152.ValidatingType = GetType(Date)
        '
        'txtS032
        '
        Me.txtS032.AllowPromptAsInput = False
        Me.txtS032.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS032.Location = New System.Drawing.Point(103, 75)
        Me.txtS032.Mask = "00:00"
        Me.txtS032.Name = "txtS032"
        Me.txtS032.ResetOnPrompt = False
        Me.txtS032.ResetOnSpace = False
        Me.txtS032.Size = New System.Drawing.Size(36, 21)
        Me.txtS032.TabIndex = 10
        Me.txtS032.TabStop = False
        Me.txtS032.ValidatingType = GetType(Date)
        '
        'txtS151
        '
        Me.txtS151.AllowPromptAsInput = False
        Me.txtS151.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS151.Location = New System.Drawing.Point(56, 339)
        Me.txtS151.Mask = "00:00"
        Me.txtS151.Name = "txtS151"
        Me.txtS151.ResetOnPrompt = False
        Me.txtS151.ResetOnSpace = False
        Me.txtS151.Size = New System.Drawing.Size(36, 21)
        Me.txtS151.TabIndex = 9
        Me.txtS151.TabStop = False
        Me.txtS151.ValidatingType = GetType(Date)
        '
        'txtS031
        '
        Me.txtS031.AllowPromptAsInput = False
        Me.txtS031.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS031.Location = New System.Drawing.Point(56, 75)
        Me.txtS031.Mask = "00:00"
        Me.txtS031.Name = "txtS031"
        Me.txtS031.ResetOnPrompt = False
        Me.txtS031.ResetOnSpace = False
        Me.txtS031.Size = New System.Drawing.Size(36, 21)
        Me.txtS031.TabIndex = 9
        Me.txtS031.TabStop = False
        Me.txtS031.ValidatingType = GetType(Date)
        '
        'txtS143
        '
        Me.txtS143.AllowPromptAsInput = False
        Me.txtS143.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS143.Location = New System.Drawing.Point(150, 317)
        Me.txtS143.Mask = "00:00"
        Me.txtS143.Name = "txtS143"
        Me.txtS143.ResetOnPrompt = False
        Me.txtS143.ResetOnSpace = False
        Me.txtS143.Size = New System.Drawing.Size(36, 21)
        Me.txtS143.TabIndex = 8
        Me.txtS143.TabStop = False
        Me.txtS143.ValidatingType = GetType(Date)
        '
        'txtS023
        '
        Me.txtS023.AllowPromptAsInput = False
        Me.txtS023.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS023.Location = New System.Drawing.Point(150, 53)
        Me.txtS023.Mask = "00:00"
        Me.txtS023.Name = "txtS023"
        Me.txtS023.ResetOnPrompt = False
        Me.txtS023.ResetOnSpace = False
        Me.txtS023.Size = New System.Drawing.Size(36, 21)
        Me.txtS023.TabIndex = 8
        Me.txtS023.TabStop = False
        Me.txtS023.ValidatingType = GetType(Date)
        '
        'txtS142
        '
        Me.txtS142.AllowPromptAsInput = False
        Me.txtS142.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS142.Location = New System.Drawing.Point(103, 317)
        Me.txtS142.Mask = "00:00"
        Me.txtS142.Name = "txtS142"
        Me.txtS142.ResetOnPrompt = False
        Me.txtS142.ResetOnSpace = False
        Me.txtS142.Size = New System.Drawing.Size(36, 21)
        Me.txtS142.TabIndex = 7
        Me.txtS142.TabStop = False
        Me.txtS142.ValidatingType = GetType(Date)
        '
        'txtS022
        '
        Me.txtS022.AllowPromptAsInput = False
        Me.txtS022.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS022.Location = New System.Drawing.Point(103, 53)
        Me.txtS022.Mask = "00:00"
        Me.txtS022.Name = "txtS022"
        Me.txtS022.ResetOnPrompt = False
        Me.txtS022.ResetOnSpace = False
        Me.txtS022.Size = New System.Drawing.Size(36, 21)
        Me.txtS022.TabIndex = 7
        Me.txtS022.TabStop = False
        Me.txtS022.ValidatingType = GetType(Date)
        '
        'txtS141
        '
        Me.txtS141.AllowPromptAsInput = False
        Me.txtS141.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS141.Location = New System.Drawing.Point(56, 317)
        Me.txtS141.Mask = "00:00"
        Me.txtS141.Name = "txtS141"
        Me.txtS141.ResetOnPrompt = False
        Me.txtS141.ResetOnSpace = False
        Me.txtS141.Size = New System.Drawing.Size(36, 21)
        Me.txtS141.TabIndex = 6
        Me.txtS141.TabStop = False
        Me.txtS141.ValidatingType = GetType(Date)
        '
        'txtS021
        '
        Me.txtS021.AllowPromptAsInput = False
        Me.txtS021.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS021.Location = New System.Drawing.Point(56, 53)
        Me.txtS021.Mask = "00:00"
        Me.txtS021.Name = "txtS021"
        Me.txtS021.ResetOnPrompt = False
        Me.txtS021.ResetOnSpace = False
        Me.txtS021.Size = New System.Drawing.Size(36, 21)
        Me.txtS021.TabIndex = 6
        Me.txtS021.TabStop = False
        Me.txtS021.ValidatingType = GetType(Date)
        '
        'txtS133
        '
        Me.txtS133.AllowPromptAsInput = False
        Me.txtS133.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS133.Location = New System.Drawing.Point(150, 295)
        Me.txtS133.Mask = "00:00"
        Me.txtS133.Name = "txtS133"
        Me.txtS133.ResetOnPrompt = False
        Me.txtS133.ResetOnSpace = False
        Me.txtS133.Size = New System.Drawing.Size(36, 21)
        Me.txtS133.TabIndex = 5
        Me.txtS133.TabStop = False
        Me.txtS133.ValidatingType = GetType(Date)
        '
        'MaskedTextBox145
        '
        Me.MaskedTextBox145.AllowPromptAsInput = False
        Me.MaskedTextBox145.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MaskedTextBox145.Location = New System.Drawing.Point(103, 30)
        Me.MaskedTextBox145.Mask = "00:00"
        Me.MaskedTextBox145.Name = "MaskedTextBox145"
        Me.MaskedTextBox145.ResetOnPrompt = False
        Me.MaskedTextBox145.ResetOnSpace = False
        Me.MaskedTextBox145.Size = New System.Drawing.Size(36, 21)
        Me.MaskedTextBox145.TabIndex = 5
        Me.MaskedTextBox145.TabStop = False
        Me.MaskedTextBox145.ValidatingType = GetType(Date)
        '
        'txtS013
        '
        Me.txtS013.AllowPromptAsInput = False
        Me.txtS013.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS013.Location = New System.Drawing.Point(150, 31)
        Me.txtS013.Mask = "00:00"
        Me.txtS013.Name = "txtS013"
        Me.txtS013.ResetOnPrompt = False
        Me.txtS013.ResetOnSpace = False
        Me.txtS013.Size = New System.Drawing.Size(36, 21)
        Me.txtS013.TabIndex = 5
        Me.txtS013.TabStop = False
        Me.txtS013.ValidatingType = GetType(Date)
        '
        'txtS132
        '
        Me.txtS132.AllowPromptAsInput = False
        Me.txtS132.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS132.Location = New System.Drawing.Point(103, 295)
        Me.txtS132.Mask = "00:00"
        Me.txtS132.Name = "txtS132"
        Me.txtS132.RejectInputOnFirstFailure = True
        Me.txtS132.ResetOnPrompt = False
        Me.txtS132.ResetOnSpace = False
        Me.txtS132.Size = New System.Drawing.Size(36, 21)
        Me.txtS132.TabIndex = 4
        Me.txtS132.TabStop = False
        Me.txtS132.ValidatingType = GetType(Date)
        '
        'txtS131
        '
        Me.txtS131.AllowPromptAsInput = False
        Me.txtS131.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS131.Location = New System.Drawing.Point(56, 295)
        Me.txtS131.Mask = "00:00"
        Me.txtS131.Name = "txtS131"
        Me.txtS131.ResetOnPrompt = False
        Me.txtS131.ResetOnSpace = False
        Me.txtS131.Size = New System.Drawing.Size(36, 21)
        Me.txtS131.TabIndex = 3
        Me.txtS131.TabStop = False
        Me.txtS131.ValidatingType = GetType(Date)
        '
        'txtS011
        '
        Me.txtS011.AllowPromptAsInput = False
        Me.txtS011.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtS011.Location = New System.Drawing.Point(56, 31)
        Me.txtS011.Mask = "00:00"
        Me.txtS011.Name = "txtS011"
        Me.txtS011.ResetOnPrompt = False
        Me.txtS011.ResetOnSpace = False
        Me.txtS011.Size = New System.Drawing.Size(36, 21)
        Me.txtS011.TabIndex = 3
        Me.txtS011.TabStop = False
        Me.txtS011.ValidatingType = GetType(Date)
        '
        'Label55
        '
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(96, 448)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(479, 16)
        Me.Label55.TabIndex = 640
        Me.Label55.Text = "Yeni Program - Ders Saatleri"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button48
        '
        Me.Button48.ForeColor = System.Drawing.Color.Black
        Me.Button48.Location = New System.Drawing.Point(0, 445)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(59, 23)
        Me.Button48.TabIndex = 639
        Me.Button48.TabStop = False
        Me.Button48.Text = "İptal"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.ForeColor = System.Drawing.Color.Black
        Me.Button49.Location = New System.Drawing.Point(622, 445)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(59, 23)
        Me.Button49.TabIndex = 638
        Me.Button49.TabStop = False
        Me.Button49.Text = "İleri"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'FrmNewDersSaatleri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(681, 469)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmNewDersSaatleri"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmNewDersSaatleri"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
