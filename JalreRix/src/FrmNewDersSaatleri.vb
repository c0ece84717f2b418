' Partial Windows Forms class marked as designer-generated, whose constructor only calls
' InitializeComponent.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmNewDersSaatleri
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Dim KontroleBasla As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
