' Partial Windows Forms form class that declares eighteen masked text boxes, one label and two
' buttons as WithEvents fields, along with a Boolean flag. The constructor builds the controls
' through InitializeComponent, and Dispose releases the component container before handing off to
' the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDersSaatleri
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The field initializer sets this flag to False before the constructor body, and so before
    ''' InitializeComponent creates any control.
    ''' </summary>
    Private KontroleBasla As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first so that the control fields below are populated before
    ''' anything touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' The container is disposed only on an explicit Dispose call, never on the finalizer
            ' path where disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses.
    ''' </summary>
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
    Friend WithEvents MaskedTextBox72 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox145 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
End Class
