''' <summary>
''' The new-program wizard's bell screen: FrmDersZilleri's screen and pickers.
''' </summary>
Public Class FrmNewDersZilleri
    Inherits FrmDersZilleri

End Class
