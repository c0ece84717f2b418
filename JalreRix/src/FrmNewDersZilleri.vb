''' <summary>
''' The new-program wizard's bell screen: FrmDersZilleri's screen and pickers.
''' </summary>
Public Class FrmNewDersZilleri
    Inherits FrmDersZilleri

    ''' <summary>
    ''' In the wizard, Geri goes back to FrmNewDersSaatleri.
    ''' </summary>
    Protected Overrides Function OncekiEkran() As Form
        Return New FrmNewDersSaatleri
    End Function

    ''' <summary>
    ''' In the wizard, İleri goes on to FrmNewAnonsYayinlari.
    ''' </summary>
    Protected Overrides Function SonrakiEkran() As Form
        Return New FrmNewAnonsYayinlari
    End Function
End Class
