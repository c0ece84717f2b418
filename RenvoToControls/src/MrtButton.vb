''' <summary>
''' A button with an outer and an inner border, a shine over its upper half and a glow while the
''' mouse is over it. The base button paints the back colour, image and text first.
''' </summary>
Public Class MrtButton : Inherits System.Windows.Forms.Button
    Private OuterBorderColor_ As Color = Color.Black
    Private InnerBorderColor_ As Color = Color.White
    Private ShineColor_ As Color = Color.White
    Private GlowColor_ As Color = Color.White
    ''' <summary>
    ''' Set by OnMouseEnter and cleared by OnMouseLeave; OnPaint draws the glow only while it is
    ''' True.
    ''' </summary>
    Private Uzerinde As Boolean = False

    Public Property OuterBorderColor() As Color
        Get
            Return OuterBorderColor_
        End Get
        Set(ByVal value As Color)
            OuterBorderColor_ = value
            ' Each colour setter calls Invalidate, so the new colour shows at the next paint
            ' without any other call.
            Invalidate()
        End Set
    End Property

    Public Property InnerBorderColor() As Color
        Get
            Return InnerBorderColor_
        End Get
        Set(ByVal value As Color)
            InnerBorderColor_ = value
            Invalidate()
        End Set
    End Property

    Public Property ShineColor() As Color
        Get
            Return ShineColor_
        End Get
        Set(ByVal value As Color)
            ShineColor_ = value
            Invalidate()
        End Set
    End Property

    Public Property GlowColor() As Color
        Get
            Return GlowColor_
        End Get
        Set(ByVal value As Color)
            GlowColor_ = value
            Invalidate()
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        ' Flat style with a zero border size stops the base button from drawing its own frame,
        ' which leaves the edge to the two rectangles OnPaint draws.
        FlatStyle = FlatStyle.Flat
        FlatAppearance.BorderSize = 0
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        Uzerinde = True
        MyBase.OnMouseEnter(e)
        ' Invalidate comes after the base handler, so the glow is added on the next paint.
        Invalidate()
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        Uzerinde = False
        MyBase.OnMouseLeave(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
        MyBase.OnPaint(pevent)
        Dim g As Graphics = pevent.Graphics
        ' Integer division gives the upper band: a 30-pixel-high button gets a shine 15 pixels
        ' high.
        Dim ust As New Rectangle(0, 0, Width, Height \ 2)
        If Uzerinde Then
            ' Alpha 60 of 255 lets the colours, image and text the base button painted show
            ' through the glow.
            Using glow As New SolidBrush(Color.FromArgb(60, GlowColor_))
                g.FillRectangle(glow, ClientRectangle)
            End Using
        End If
        Using shine As New SolidBrush(Color.FromArgb(40, ShineColor_))
            g.FillRectangle(shine, ust)
        End Using
        ' For a button 100 wide, the outer frame runs from x 1 to 99 and the inner one from 3 to
        ' 96, so the two lines sit a pixel or two apart inside the edge.
        Using outer As New Pen(OuterBorderColor_, 2), inner As New Pen(InnerBorderColor_)
            g.DrawRectangle(outer, 1, 1, Width - 2, Height - 2)
            g.DrawRectangle(inner, 3, 3, Width - 7, Height - 7)
        End Using
    End Sub
End Class
