Partial Class FrmNewDersSaatleri
    Inherits System.Windows.Forms.Form

    Friend WithEvents MaskedTextBox30 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox31 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox32 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox33 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox34 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox35 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox36 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox37 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox38 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox39 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox40 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox41 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox42 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox43 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox44 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox45 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox46 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox47 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox48 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox49 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox50 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox51 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox52 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox53 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox54 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox55 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox56 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox57 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox58 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox59 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox60 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox61 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox62 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox63 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox64 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox65 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox66 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox67 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox68 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox69 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox70 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox71 As System.Windows.Forms.MaskedTextBox
End Class
