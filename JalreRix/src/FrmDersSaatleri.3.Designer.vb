Partial Class FrmDersSaatleri
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtS143 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS142 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS141 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS133 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS132 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS131 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox6 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox8 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox10 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox12 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox14 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox16 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox18 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox20 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox22 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox24 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox26 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox28 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox30 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox32 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox34 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox36 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox38 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox40 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox42 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox44 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox46 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox48 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox50 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox52 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox54 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox55 As System.Windows.Forms.MaskedTextBox

End Class
