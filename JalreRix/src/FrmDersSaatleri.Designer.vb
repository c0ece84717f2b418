Partial Class FrmDersSaatleri
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtS011 = New System.Windows.Forms.MaskedTextBox
        Me.txtS013 = New System.Windows.Forms.MaskedTextBox
        Me.txtS023 = New System.Windows.Forms.MaskedTextBox
        Me.txtS022 = New System.Windows.Forms.MaskedTextBox
        Me.txtS021 = New System.Windows.Forms.MaskedTextBox
        Me.txtS033 = New System.Windows.Forms.MaskedTextBox
        Me.txtS032 = New System.Windows.Forms.MaskedTextBox
        Me.txtS031 = New System.Windows.Forms.MaskedTextBox
        Me.txtS063 = New System.Windows.Forms.MaskedTextBox
        Me.txtS062 = New System.Windows.Forms.MaskedTextBox
        Me.txtS061 = New System.Windows.Forms.MaskedTextBox
        Me.txtS053 = New System.Windows.Forms.MaskedTextBox
        Me.txtS052 = New System.Windows.Forms.MaskedTextBox
        Me.txtS051 = New System.Windows.Forms.MaskedTextBox
        Me.txtS043 = New System.Windows.Forms.MaskedTextBox
        Me.txtS042 = New System.Windows.Forms.MaskedTextBox
        Me.txtS041 = New System.Windows.Forms.MaskedTextBox
        Me.txtS123 = New System.Windows.Forms.MaskedTextBox
        Me.txtS122 = New System.Windows.Forms.MaskedTextBox
        Me.txtS121 = New System.Windows.Forms.MaskedTextBox
        Me.txtS113 = New System.Windows.Forms.MaskedTextBox
        Me.txtS112 = New System.Windows.Forms.MaskedTextBox
        Me.txtS111 = New System.Windows.Forms.MaskedTextBox
        Me.txtS103 = New System.Windows.Forms.MaskedTextBox
        Me.txtS102 = New System.Windows.Forms.MaskedTextBox
        Me.txtS101 = New System.Windows.Forms.MaskedTextBox
        Me.txtS093 = New System.Windows.Forms.MaskedTextBox
        Me.txtS092 = New System.Windows.Forms.MaskedTextBox
        Me.txtS091 = New System.Windows.Forms.MaskedTextBox
        Me.txtS083 = New System.Windows.Forms.MaskedTextBox
        Me.txtS082 = New System.Windows.Forms.MaskedTextBox
        Me.txtS081 = New System.Windows.Forms.MaskedTextBox
        Me.txtS073 = New System.Windows.Forms.MaskedTextBox
        Me.txtS072 = New System.Windows.Forms.MaskedTextBox
        Me.txtS071 = New System.Windows.Forms.MaskedTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtS153 = New System.Windows.Forms.MaskedTextBox
        Me.txtS152 = New System.Windows.Forms.MaskedTextBox
        Me.txtS151 = New System.Windows.Forms.MaskedTextBox
        Me.txtS143 = New System.Windows.Forms.MaskedTextBox
        Me.txtS142 = New System.Windows.Forms.MaskedTextBox
        Me.txtS141 = New System.Windows.Forms.MaskedTextBox
        Me.txtS133 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox145 = New System.Windows.Forms.MaskedTextBox
        Me.txtS132 = New System.Windows.Forms.MaskedTextBox
        Me.txtS131 = New System.Windows.Forms.MaskedTextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox6 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox8 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox10 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox12 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox14 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox16 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox18 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox20 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox22 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox24 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox26 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox28 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox30 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox32 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox34 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox36 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox38 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox40 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox42 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox44 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox46 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox48 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox50 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox52 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox54 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox55 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox56 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox57 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox58 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox59 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox60 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox61 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox62 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox63 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox64 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox65 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox66 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox67 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox68 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox69 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox70 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox71 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox72 = New System.Windows.Forms.MaskedTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtS011
        '
        Me.txtS011.AllowPromptAsInput = False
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
        'txtS013
        '
        Me.txtS013.AllowPromptAsInput = False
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
        'txtS023
        '
        Me.txtS023.AllowPromptAsInput = False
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
        'txtS022
        '
        Me.txtS022.AllowPromptAsInput = False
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
        'txtS021
        '
        Me.txtS021.AllowPromptAsInput = False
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
        'txtS033
        '
        Me.txtS033.AllowPromptAsInput = False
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
        'txtS032
        '
        Me.txtS032.AllowPromptAsInput = False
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
        'txtS031
        '
        Me.txtS031.AllowPromptAsInput = False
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
        'txtS063
        '
        Me.txtS063.AllowPromptAsInput = False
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
        'txtS062
        '
        Me.txtS062.AllowPromptAsInput = False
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
        'txtS061
        '
        Me.txtS061.AllowPromptAsInput = False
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
        'txtS053
        '
        Me.txtS053.AllowPromptAsInput = False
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
        'txtS052
        '
        Me.txtS052.AllowPromptAsInput = False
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
        'txtS051
        '
        Me.txtS051.AllowPromptAsInput = False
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
        'txtS043
        '
        Me.txtS043.AllowPromptAsInput = False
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
        'txtS042
        '
        Me.txtS042.AllowPromptAsInput = False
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
        'txtS041
        '
        Me.txtS041.AllowPromptAsInput = False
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
        'txtS123
        '
        Me.txtS123.AllowPromptAsInput = False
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
        'txtS122
        '
        Me.txtS122.AllowPromptAsInput = False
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
        'txtS121
        '
        Me.txtS121.AllowPromptAsInput = False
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
        'txtS113
        '
        Me.txtS113.AllowPromptAsInput = False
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
        'txtS112
        '
        Me.txtS112.AllowPromptAsInput = False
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
        'txtS111
        '
        Me.txtS111.AllowPromptAsInput = False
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
        'txtS103
        '
        Me.txtS103.AllowPromptAsInput = False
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
        'txtS102
        '
        Me.txtS102.AllowPromptAsInput = False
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
        'txtS101
        '
        Me.txtS101.AllowPromptAsInput = False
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
        'txtS093
        '
        Me.txtS093.AllowPromptAsInput = False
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
        'txtS092
        '
        Me.txtS092.AllowPromptAsInput = False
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
        'txtS091
        '
        Me.txtS091.AllowPromptAsInput = False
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
        'txtS083
        '
        Me.txtS083.AllowPromptAsInput = False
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
        'txtS082
        '
        Me.txtS082.AllowPromptAsInput = False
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
        'txtS081
        '
        Me.txtS081.AllowPromptAsInput = False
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
        'txtS073
        '
        Me.txtS073.AllowPromptAsInput = False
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
        'txtS072
        '
        Me.txtS072.AllowPromptAsInput = False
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
        'txtS071
        '
        Me.txtS071.AllowPromptAsInput = False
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(53, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Öğrenci"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(95, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Öğretmen"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(153, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Çıkış"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label4.Location = New System.Drawing.Point(5, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "01. Ders"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label5.Location = New System.Drawing.Point(5, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "02. Ders"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label6.Location = New System.Drawing.Point(5, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "03. Ders"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label7.Location = New System.Drawing.Point(5, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 13)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "04. Ders"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label8.Location = New System.Drawing.Point(5, 124)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 13)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "05. Ders"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label9.Location = New System.Drawing.Point(5, 146)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 13)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "06. Ders"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label10.Location = New System.Drawing.Point(5, 168)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 13)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "07. Ders"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label11.Location = New System.Drawing.Point(5, 190)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "08. Ders"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label12.Location = New System.Drawing.Point(5, 212)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "09. Ders"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label13.Location = New System.Drawing.Point(5, 234)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "10. Ders"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label14.Location = New System.Drawing.Point(5, 256)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 13)
        Me.Label14.TabIndex = 51
        Me.Label14.Text = "11. Ders"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label15.Location = New System.Drawing.Point(5, 278)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 13)
        Me.Label15.TabIndex = 52
        Me.Label15.Text = "12. Ders"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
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
        Me.GroupBox1.Controls.Add(Me.txtS123)
        Me.GroupBox1.Controls.Add(Me.txtS122)
        Me.GroupBox1.Controls.Add(Me.txtS121)
        Me.GroupBox1.Controls.Add(Me.txtS113)
        Me.GroupBox1.Controls.Add(Me.txtS112)
        Me.GroupBox1.Controls.Add(Me.txtS111)
        Me.GroupBox1.Controls.Add(Me.txtS103)
        Me.GroupBox1.Controls.Add(Me.txtS102)
        Me.GroupBox1.Controls.Add(Me.txtS101)
        Me.GroupBox1.Controls.Add(Me.txtS093)
        Me.GroupBox1.Controls.Add(Me.txtS092)
        Me.GroupBox1.Controls.Add(Me.txtS091)
        Me.GroupBox1.Controls.Add(Me.txtS083)
        Me.GroupBox1.Controls.Add(Me.txtS082)
        Me.GroupBox1.Controls.Add(Me.txtS081)
        Me.GroupBox1.Controls.Add(Me.txtS073)
        Me.GroupBox1.Controls.Add(Me.txtS072)
        Me.GroupBox1.Controls.Add(Me.txtS071)
        Me.GroupBox1.Controls.Add(Me.txtS063)
        Me.GroupBox1.Controls.Add(Me.txtS062)
        Me.GroupBox1.Controls.Add(Me.txtS061)
        Me.GroupBox1.Controls.Add(Me.txtS053)
        Me.GroupBox1.Controls.Add(Me.txtS052)
        Me.GroupBox1.Controls.Add(Me.txtS051)
        Me.GroupBox1.Controls.Add(Me.txtS043)
        Me.GroupBox1.Controls.Add(Me.txtS042)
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
        Me.GroupBox1.Location = New System.Drawing.Point(145, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(190, 367)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sabahçı"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label33.Location = New System.Drawing.Point(5, 344)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(47, 13)
        Me.Label33.TabIndex = 43
        Me.Label33.Text = "15. Ders"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label32.Location = New System.Drawing.Point(5, 322)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(47, 13)
        Me.Label32.TabIndex = 42
        Me.Label32.Text = "14. Ders"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label31.Location = New System.Drawing.Point(5, 300)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(47, 13)
        Me.Label31.TabIndex = 41
        Me.Label31.Text = "13. Ders"
        '
        'txtS153
        '
        Me.txtS153.AllowPromptAsInput = False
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
        'txtS152
        '
        Me.txtS152.AllowPromptAsInput = False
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
        'txtS151
        '
        Me.txtS151.AllowPromptAsInput = False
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
        'txtS143
        '
        Me.txtS143.AllowPromptAsInput = False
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
        'txtS142
        '
        Me.txtS142.AllowPromptAsInput = False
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
        'txtS141
        '
        Me.txtS141.AllowPromptAsInput = False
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
        'txtS133
        '
        Me.txtS133.AllowPromptAsInput = False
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
        'txtS132
        '
        Me.txtS132.AllowPromptAsInput = False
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
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label43)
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
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox2)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox4)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox6)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox8)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox10)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox12)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox14)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox16)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox18)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox20)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox22)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox24)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox26)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox28)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox30)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox32)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox34)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox36)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox38)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox40)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox42)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox44)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox46)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox48)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox50)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox52)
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
        Me.GroupBox2.Location = New System.Drawing.Point(345, 41)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(190, 367)
        Me.GroupBox2.TabIndex = 53
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Öğlenci"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label17.Location = New System.Drawing.Point(5, 278)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 13)
        Me.Label17.TabIndex = 52
        Me.Label17.Text = "12. Ders"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label19.Location = New System.Drawing.Point(5, 256)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 13)
        Me.Label19.TabIndex = 51
        Me.Label19.Text = "11. Ders"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label21.Location = New System.Drawing.Point(5, 234)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(47, 13)
        Me.Label21.TabIndex = 50
        Me.Label21.Text = "10. Ders"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label23.Location = New System.Drawing.Point(5, 212)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 13)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "09. Ders"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label25.Location = New System.Drawing.Point(5, 190)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(47, 13)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "08. Ders"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label27.Location = New System.Drawing.Point(5, 168)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(47, 13)
        Me.Label27.TabIndex = 47
        Me.Label27.Text = "07. Ders"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label29.Location = New System.Drawing.Point(5, 146)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 13)
        Me.Label29.TabIndex = 46
        Me.Label29.Text = "06. Ders"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label43.Location = New System.Drawing.Point(5, 124)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(47, 13)
        Me.Label43.TabIndex = 45
        Me.Label43.Text = "05. Ders"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label45.Location = New System.Drawing.Point(5, 102)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(47, 13)
        Me.Label45.TabIndex = 44
        Me.Label45.Text = "04. Ders"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label46.Location = New System.Drawing.Point(5, 344)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(47, 13)
        Me.Label46.TabIndex = 43
        Me.Label46.Text = "15. Ders"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label47.Location = New System.Drawing.Point(5, 80)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(47, 13)
        Me.Label47.TabIndex = 43
        Me.Label47.Text = "03. Ders"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label48.Location = New System.Drawing.Point(5, 322)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(47, 13)
        Me.Label48.TabIndex = 42
        Me.Label48.Text = "14. Ders"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label49.Location = New System.Drawing.Point(5, 58)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(47, 13)
        Me.Label49.TabIndex = 42
        Me.Label49.Text = "02. Ders"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label50.Location = New System.Drawing.Point(5, 300)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(47, 13)
        Me.Label50.TabIndex = 41
        Me.Label50.Text = "13. Ders"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label51.Location = New System.Drawing.Point(5, 36)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(47, 13)
        Me.Label51.TabIndex = 41
        Me.Label51.Text = "01. Ders"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label52.Location = New System.Drawing.Point(153, 15)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(29, 13)
        Me.Label52.TabIndex = 40
        Me.Label52.Text = "Çıkış"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label53.Location = New System.Drawing.Point(95, 15)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(53, 13)
        Me.Label53.TabIndex = 40
        Me.Label53.Text = "Öğretmen"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label54.Location = New System.Drawing.Point(53, 15)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(44, 13)
        Me.Label54.TabIndex = 40
        Me.Label54.Text = "Öğrenci"
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.AllowPromptAsInput = False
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
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.AllowPromptAsInput = False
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
        'MaskedTextBox6
        '
        Me.MaskedTextBox6.AllowPromptAsInput = False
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
        'MaskedTextBox8
        '
        Me.MaskedTextBox8.AllowPromptAsInput = False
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
        'MaskedTextBox10
        '
        Me.MaskedTextBox10.AllowPromptAsInput = False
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
        'MaskedTextBox12
        '
        Me.MaskedTextBox12.AllowPromptAsInput = False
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
        'MaskedTextBox14
        '
        Me.MaskedTextBox14.AllowPromptAsInput = False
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
        'MaskedTextBox16
        '
        Me.MaskedTextBox16.AllowPromptAsInput = False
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
        'MaskedTextBox18
        '
        Me.MaskedTextBox18.AllowPromptAsInput = False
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
        'MaskedTextBox20
        '
        Me.MaskedTextBox20.AllowPromptAsInput = False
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
        'MaskedTextBox22
        '
        Me.MaskedTextBox22.AllowPromptAsInput = False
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
        'MaskedTextBox24
        '
        Me.MaskedTextBox24.AllowPromptAsInput = False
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
        'MaskedTextBox26
        '
        Me.MaskedTextBox26.AllowPromptAsInput = False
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
        'MaskedTextBox28
        '
        Me.MaskedTextBox28.AllowPromptAsInput = False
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
        'MaskedTextBox30
        '
        Me.MaskedTextBox30.AllowPromptAsInput = False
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
        'MaskedTextBox32
        '
        Me.MaskedTextBox32.AllowPromptAsInput = False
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
        'MaskedTextBox34
        '
        Me.MaskedTextBox34.AllowPromptAsInput = False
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
        'MaskedTextBox36
        '
        Me.MaskedTextBox36.AllowPromptAsInput = False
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
        'MaskedTextBox38
        '
        Me.MaskedTextBox38.AllowPromptAsInput = False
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
        'MaskedTextBox40
        '
        Me.MaskedTextBox40.AllowPromptAsInput = False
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
        'MaskedTextBox42
        '
        Me.MaskedTextBox42.AllowPromptAsInput = False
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
        'MaskedTextBox44
        '
        Me.MaskedTextBox44.AllowPromptAsInput = False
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
        'MaskedTextBox46
        '
        Me.MaskedTextBox46.AllowPromptAsInput = False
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
        'MaskedTextBox48
        '
        Me.MaskedTextBox48.AllowPromptAsInput = False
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
        'MaskedTextBox50
        '
        Me.MaskedTextBox50.AllowPromptAsInput = False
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
        'MaskedTextBox52
        '
        Me.MaskedTextBox52.AllowPromptAsInput = False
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
        'MaskedTextBox54
        '
        Me.MaskedTextBox54.AllowPromptAsInput = False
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
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(96, 448)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(479, 16)
        Me.Label16.TabIndex = 631
        Me.Label16.Text = "Program Düzenle - Ders Saatleri"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button46
        '
        Me.Button46.ForeColor = System.Drawing.Color.Black
        Me.Button46.Location = New System.Drawing.Point(0, 445)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(59, 23)
        Me.Button46.TabIndex = 630
        Me.Button46.TabStop = False
        Me.Button46.Text = "İptal"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.ForeColor = System.Drawing.Color.Black
        Me.Button47.Location = New System.Drawing.Point(622, 445)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(59, 23)
        Me.Button47.TabIndex = 629
        Me.Button47.TabStop = False
        Me.Button47.Text = "İleri"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'FrmDersSaatleri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(681, 469)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmDersSaatleri"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmHizliCal"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
