' Stand-in for the maker's dragonGL label control library, which can't be had here: a label that
' paints a two-colour gradient and its text, with only the members that frmMain uses.
Imports System.Drawing.Drawing2D

Namespace dragonGL

    Public Class dragonGL
        Inherits Control

        Private _labelText As String = String.Empty
        Private _labelFont As Font = Control.DefaultFont
        Private _labelTextAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Private _labelGradientColor1 As Color = Color.White
        Private _labelGradientColor2 As Color = Color.LightGray

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or _
                     ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.Selectable, True)
        End Sub

        Public Property LabelText() As String
            Get
                Return _labelText
            End Get
            Set(ByVal value As String)
                _labelText = value
                Invalidate()
            End Set
        End Property

        Public Property LabelFont() As Font
            Get
                Return _labelFont
            End Get
            Set(ByVal value As Font)
                _labelFont = value
                Invalidate()
            End Set
        End Property

        Public Property LabelTextAlignment() As ContentAlignment
            Get
                Return _labelTextAlignment
            End Get
            Set(ByVal value As ContentAlignment)
                _labelTextAlignment = value
                Invalidate()
            End Set
        End Property

        Public Property LabelGradientColor1() As Color
            Get
                Return _labelGradientColor1
            End Get
            Set(ByVal value As Color)
                _labelGradientColor1 = value
                Invalidate()
            End Set
        End Property

        Public Property LabelGradientColor2() As Color
            Get
                Return _labelGradientColor2
            End Get
            Set(ByVal value As Color)
                _labelGradientColor2 = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Painting.PaintFace(e.Graphics, ClientRectangle, _labelGradientColor1, _labelGradientColor2)
            Painting.PaintText(e.Graphics, ClientRectangle, _labelText, _labelFont, ForeColor, _labelTextAlignment)
        End Sub
    End Class

    ''' <summary>
    ''' The gradient and aligned text that the label and the button of the stand-ins share.
    ''' </summary>
    Friend Module Painting
        Public Sub PaintFace(ByVal g As Graphics, ByVal area As Rectangle, ByVal color1 As Color, ByVal color2 As Color)
            If area.Width <= 0 OrElse area.Height <= 0 Then Return
            Using brush As New LinearGradientBrush(area, color1, color2, LinearGradientMode.Vertical)
                g.FillRectangle(brush, area)
            End Using
            ControlPaint.DrawBorder(g, area, Color.Gray, ButtonBorderStyle.Solid)
        End Sub

        Public Sub PaintText(ByVal g As Graphics, ByVal area As Rectangle, ByVal text As String, ByVal font As Font, ByVal color As Color, ByVal alignment As ContentAlignment)
            Using format As New StringFormat()
                format.Alignment = HorizontalOf(alignment)
                format.LineAlignment = VerticalOf(alignment)
                Using brush As New SolidBrush(color)
                    g.DrawString(text, font, brush, area, format)
                End Using
            End Using
        End Sub

        ''' <summary>
        ''' Places a size inside an area where the alignment puts it.
        ''' </summary>
        Public Function Place(ByVal area As Rectangle, ByVal size As Size, ByVal alignment As ContentAlignment) As Point
            Dim x As Integer = area.Left
            Dim y As Integer = area.Top
            Select Case HorizontalOf(alignment)
                Case StringAlignment.Center : x += (area.Width - size.Width) \ 2
                Case StringAlignment.Far : x += area.Width - size.Width
            End Select
            Select Case VerticalOf(alignment)
                Case StringAlignment.Center : y += (area.Height - size.Height) \ 2
                Case StringAlignment.Far : y += area.Height - size.Height
            End Select
            Return New Point(x, y)
        End Function

        Private Function HorizontalOf(ByVal alignment As ContentAlignment) As StringAlignment
            Select Case alignment
                Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft
                    Return StringAlignment.Near
                Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                    Return StringAlignment.Far
            End Select
            Return StringAlignment.Center
        End Function

        Private Function VerticalOf(ByVal alignment As ContentAlignment) As StringAlignment
            Select Case alignment
                Case ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight
                    Return StringAlignment.Near
                Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight
                    Return StringAlignment.Far
            End Select
            Return StringAlignment.Center
        End Function
    End Module

End Namespace
