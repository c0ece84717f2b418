' A DataGridView subclass that adds an optional marking column named "KolonSec", colors rows as
' they are marked, and changes keyboard handling. The constructor configures the column once.
' OnDataBindingComplete then adds the column when SecimKutusu is True and removes it otherwise, so
' the grid reflects the flag as of the last binding. Double-click, Space, TumunuSec and
' HicbiriniSecme write 1 or 0 into the column and set the row color to SecimKutusuSecimRenk or
' VarsayilanSecimRenk, and SeciliSatirlar collects the rows holding 1. ProcessDialogKey applies
' its rules in order: Degistirilemez, then NumarikKolon, then Space, then SatirModu.
Imports System.ComponentModel
Imports System
Imports System.Windows.Forms
Imports System.Drawing

Public Class RennoniaDataGridView : Inherits System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Raised with each key that reaches ProcessDialogKey, before any rule can consume it.
    ''' </summary>
    Public Event BasilanTuslar(ByVal Key As Keys)
    ''' <summary>
    ''' Raised by the SecimKutusu setter before the backing field changes, so a handler reading
    ''' SecimKutusu still sees the old value.
    ''' </summary>
    Public Event SecimKutusu_Degisim(ByVal Deger As Boolean)

#Region "NumarikKolon"
    Private NumarikKolon_ As Boolean
    Public Property NumarikKolon() As Boolean
        Get
            Return NumarikKolon_
        End Get
        Set(ByVal value As Boolean)
            NumarikKolon_ = value
        End Set
    End Property
#End Region

#Region "SecimKutusu_Degisim"
    Public Sub SecimKutusu_Degisim_(ByVal Deger As Boolean)

    End Sub
#End Region

#Region "KolonSec"
    ''' <summary>
    ''' One column instance is kept for the grid's lifetime, and IndexOf against it tells whether it
    ''' is already present.
    ''' </summary>
    Dim KolonSec As New DataGridViewCheckBoxColumn()

    Protected Overrides Sub OnDataBindingComplete(ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs)
        MyBase.OnDataBindingComplete(e)

        MyBase.OnCreateControl()
        If SecimKutusu = True Then
            Dim KOLON As DataGridViewColumn
            ' Checking first keeps repeated bindings from inserting the column twice.
            If Me.Columns.IndexOf(KolonSec) = -1 Then
                ' The ArrayList holds every column across Clear so they can be added back in the
                ' same order.
                Dim ssci As New ArrayList
                Me.Columns.Add(KolonSec)

                For Each KOLON In Me.Columns
                    ssci.Add(KOLON)
                Next
                Me.Columns.Clear()
                For Each KOLON In ssci
                    Me.Columns.Add(KOLON)
                Next
            End If
        Else
            ' Remove by name throws when no such column exists, and the empty Catch turns that
            ' case into a no-op.
            Try
                Me.Columns.Remove("KolonSec")
            Catch ex As Exception

            End Try
        End If

    End Sub
    Protected Overrides Sub OnCreateControl()


    End Sub
    Public Sub KolonAyarla()



        ' The name is the string key that Item, Cells, Contains and Remove use throughout the
        ' class.
        KolonSec.Name = "KolonSec"
        KolonSec.HeaderText = "Seç"
        ' The values 1 and 0 match the numeric comparisons in the toggles and in SeciliSatirlar.
        KolonSec.TrueValue = 1
        KolonSec.FalseValue = 0
        KolonSec.Width = 35
        ' Because the column is read-only, users cannot edit it directly, and its values change
        ' only through the code in this class.
        KolonSec.ReadOnly = True
        KolonSec.DisplayIndex = 0
        KolonSec.Tag = "KolonSec"

    End Sub
#End Region

#Region "SecimRenk"
    ''' <summary>
    ''' This value is captured when fields initialize, so a later change to
    ''' DefaultCellStyle.BackColor is not used when unmarking rows.
    ''' </summary>
    Dim VarsayilanSecimRenk As Color = Me.DefaultCellStyle.BackColor
    Dim SecimKutusuSecimRenk_ As Color = Color.Red
    Public Property SecimKutusuSecimRenk() As Color
        Get
            Return SecimKutusuSecimRenk_
        End Get
        Set(ByVal value As Color)
            SecimKutusuSecimRenk_ = value
        End Set
    End Property
#End Region

#Region "SecimKutusunaTiklama"
    Protected Overrides Sub OnCellDoubleClick(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        MyBase.OnCellDoubleClick(e)
        ' The column is put in at the next binding, so a box switched on after binding waits for it.
        If SecimKutusu = True AndAlso Me.Columns.Contains("KolonSec") Then

            ' A header double-click reports RowIndex -1, which Item would reject.
            If e.RowIndex < 0 Then Exit Sub
            ' Any value other than 1, including an empty cell, counts as unmarked, so the
            ' double-click marks the row.
            If Me.Item("KolonSec", e.RowIndex).Value = 1 Then
                Me.Item("KolonSec", e.RowIndex).Value = 0
                Me.Rows(e.RowIndex).DefaultCellStyle.BackColor = VarsayilanSecimRenk
            Else
                Me.Item("KolonSec", e.RowIndex).Value = 1
                Me.Rows(e.RowIndex).DefaultCellStyle.BackColor = SecimKutusuSecimRenk
            End If
        End If

    End Sub
    Public Sub TumunuSec()
        Dim Satir As DataGridViewRow

        ' The loop needs the KolonSec column present, since Cells("KolonSec") is looked up by name
        ' on each row.
        For Each Satir In Me.Rows

            Satir.Cells("KolonSec").Value = 1
            Me.Rows(Satir.Index).DefaultCellStyle.BackColor = SecimKutusuSecimRenk
        Next

    End Sub
    Public Sub HicbiriniSecme()
        Dim Satir As DataGridViewRow

        For Each Satir In Me.Rows

            Satir.Cells("KolonSec").Value = 0
            Me.Rows(Satir.Index).DefaultCellStyle.BackColor = VarsayilanSecimRenk
        Next
    End Sub
    ''' <summary>
    ''' Returns Nothing when SecimKutusu is False, and an empty list when it is True but no row
    ''' holds 1.
    ''' </summary>
    Public ReadOnly Property SeciliSatirlar() As ArrayList
        Get
            If SecimKutusu = True Then
                Dim Tablo As New ArrayList
                Dim Satir As DataGridViewRow
                For Each Satir In Me.Rows
                    If Satir.Cells("KolonSec").Value = 1 Then
                        Tablo.Add(Satir)
                    End If
                Next
                Return Tablo

            Else
                Return Nothing
            End If

        End Get
    End Property
#End Region

    Public Sub New()
        MyBase.New()
        Me.EditMode = DataGridViewEditMode.EditOnEnter
        AddHandler SecimKutusu_Degisim, AddressOf SecimKutusu_Degisim_
        ' The column is configured here, before any binding can add it.
        KolonAyarla()

    End Sub
#Region "SatirModu - Baslangic"
    Enum SatirModu_ENM
        Normal = 0
        Enter = 1
    End Enum
    ''' <summary>
    ''' Normal leaves Return to the base grid, while Enter makes Return advance through
    ''' MoveToNextCell.
    ''' </summary>
    Private SatirModu_ As SatirModu_ENM = SatirModu_ENM.Normal
    Public Property SatirModu() As SatirModu_ENM
        Get
            Return SatirModu_
        End Get
        Set(ByVal value As SatirModu_ENM)
            SatirModu_ = value
        End Set
    End Property
#End Region
#Region "Degistirilemez"
    Private Degistirilemez_ As Boolean
    ''' <summary>
    ''' Acts as a one-shot flag: the next dialog key clears it, moves to the next cell and is
    ''' consumed.
    ''' </summary>
    Public Property Degistirilemez() As Boolean

        Get
            Return Degistirilemez_
        End Get
        Set(ByVal value As Boolean)
            Degistirilemez_ = value
        End Set
    End Property
#End Region
#Region "NumerikKolon"

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        RaiseEvent BasilanTuslar(keyData)
        If Degistirilemez Then
            Degistirilemez = False
            MoveToNextCell()
            Return True
        End If

        If NumarikKolon Then

            ' The listed keys fall through unchanged, and any other key is swallowed by returning
            ' True. keyData carries modifier bits, so Shift+D1 matches no case and is swallowed.
            Select Case keyData

                Case Keys.NumPad0

                Case Keys.NumPad1

                Case Keys.NumPad2

                Case Keys.NumPad3

                Case Keys.NumPad4

                Case Keys.NumPad5

                Case Keys.NumPad6

                Case Keys.NumPad7

                Case Keys.NumPad8

                Case Keys.NumPad9

                Case Keys.Decimal

                Case Keys.Delete

                Case Keys.Escape

                Case Keys.Back

                Case Keys.End

                Case Keys.Home

                Case Keys.Left

                Case Keys.Up

                Case Keys.Down

                Case Keys.Right

                Case Keys.Return

                Case Keys.D0

                Case Keys.D1

                Case Keys.D2

                Case Keys.D3

                Case Keys.D4

                Case Keys.D5

                Case Keys.D6

                Case Keys.D7

                Case Keys.D8

                Case Keys.D9

                Case Keys.Space

                Case Else
                    Return True
            End Select
        End If
        'seçim kutusunda boşluğa tıklayınca iş yapması için
        If SecimKutusu AndAlso CurrentRow IsNot Nothing AndAlso Columns.Contains("KolonSec") Then
            ' Space toggles the current row exactly as a double-click does, then continues on to
            ' the base handling below.
            If keyData = Keys.Space Then

                If CurrentRow.Cells("KolonSec").Value = 1 Then
                    CurrentRow.Cells("KolonSec").Value = 0
                    CurrentRow.DefaultCellStyle.BackColor = VarsayilanSecimRenk
                Else
                    CurrentRow.Cells("KolonSec").Value = 1
                    CurrentRow.DefaultCellStyle.BackColor = SecimKutusuSecimRenk
                End If


            End If
        End If

        If keyData = Keys.Return Then

            ' In Enter mode, Return is consumed here, so the base grid never handles it.
            If SatirModu = SatirModu_ENM.Enter Then
                MoveToNextCell()
                Return True
            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If


        End If


        ' Keys not consumed above get the grid's normal handling.
        Return MyBase.ProcessDialogKey(keyData) 'herhangi birşey yoksa normal devam etsin

    End Function
#End Region

#Region "EnteraBasinceSonrakiCell'agit"

    ''' <summary>
    ''' Does nothing when there is no current cell, as in an empty grid.
    ''' </summary>
    Public Sub MoveToNextCell()
        If CurrentCell Is Nothing Then Exit Sub
        Dim cellIndex As Integer = CurrentCell.ColumnIndex
        Dim rowIndex As Integer = CurrentCell.RowIndex
        ' Errors raised while the simulated keys are processed are ignored.
        On Error Resume Next
        ' With 3 columns shown, column indexes 0 and 1 move Right; the last one wraps to the
        ' first column of the next row, except on the last shown row.
        If (cellIndex < Me.DisplayedColumnCount(False) - 1) OrElse (rowIndex = Me.DisplayedRowCount(False) - 1) Then

            ' A simulated Right key moves to the next column within the current row.
            Me.ProcessDataGridViewKey(New KeyEventArgs(Keys.Right))
        Else

            ' Home followed by Down moves to the first column, then to the row below it.
            Me.ProcessDataGridViewKey(New KeyEventArgs(Keys.Home))
            Me.ProcessDataGridViewKey(New KeyEventArgs(Keys.Down))
        End If
    End Sub


#End Region
#Region "SecimKutusu"

    Private SecimKutusu_ As Boolean = False

    Public Property SecimKutusu() As Boolean
        Get
            Return SecimKutusu_
        End Get
        Set(ByVal value As Boolean)
            ' The event fires even when the value is unchanged.
            RaiseEvent SecimKutusu_Degisim(value)
            SecimKutusu_ = value
        End Set
    End Property

#End Region

End Class
