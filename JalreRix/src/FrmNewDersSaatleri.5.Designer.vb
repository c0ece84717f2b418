Partial Class FrmNewDersSaatleri
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtS192 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS072 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS191 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS071 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS183 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS063 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS182 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS062 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS181 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS061 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS173 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS053 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS172 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS052 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS171 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS051 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS163 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS043 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS162 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS042 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS161 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS041 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS153 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS033 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS152 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS032 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS151 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS031 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS143 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS023 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS142 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS022 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS141 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS021 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS133 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox145 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS013 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS132 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS131 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtS011 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
End Class
