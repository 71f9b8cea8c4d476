' Stand-in for the maker's dragonHSB scroll bar control library, which can't be had here: a
' horizontal scroll bar over Doubles, with only the members that frmMain uses. Dragging the thumb
' sets Value from the pointer and raises Scroll on each move; a click on an arrow steps by
' SmallChange and a click on the track beside the thumb by LargeChange, raising Scroll; releasing
' the mouse raises EndScroll.

Namespace dragonHSB

    Public Class dragonHSB
        Inherits Control

        Public Event Scroll As EventHandler
        Public Event EndScroll As EventHandler

        Private _minimum As Double = 0
        Private _maximum As Double = 1
        Private _value As Double = 0
        Private _dragging As Boolean
        Private _grabOffset As Integer

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or _
                     ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Property SmallChange() As Double = 0.001
        Public Property LargeChange() As Double = 0.01

        ''' <summary>
        ''' Where the pointer last was over the bar, in pixels from its left edge.
        ''' </summary>
        Public Property CursorPosition() As Integer

        ''' <summary>
        ''' The value under the pointer when it was last over the bar.
        ''' </summary>
        Public Property CursorValue() As Double

        Public Property Minimum() As Double
            Get
                Return _minimum
            End Get
            Set(ByVal value As Double)
                _minimum = value
                If _maximum < _minimum Then _maximum = _minimum
                _value = Clamp(_value)
                Invalidate()
            End Set
        End Property

        Public Property Maximum() As Double
            Get
                Return _maximum
            End Get
            Set(ByVal value As Double)
                _maximum = value
                If _minimum > _maximum Then _minimum = _maximum
                _value = Clamp(_value)
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Throws ArgumentOutOfRangeException for a value outside Minimum to Maximum.
        ''' </summary>
        Public Property Value() As Double
            Get
                Return _value
            End Get
            Set(ByVal value As Double)
                If value < _minimum OrElse value > _maximum Then
                    Throw New ArgumentOutOfRangeException("Value", value, "Value must lie between Minimum (" & _minimum & ") and Maximum (" & _maximum & ").")
                End If
                _value = value
                Invalidate()
            End Set
        End Property

        Private Function Clamp(ByVal v As Double) As Double
            Return Math.Max(_minimum, Math.Min(_maximum, v))
        End Function

        Private ReadOnly Property ArrowWidth() As Integer
            Get
                Return Math.Min(Height, Width \ 3)
            End Get
        End Property

        Private ReadOnly Property ThumbWidth() As Integer
            Get
                Return ArrowWidth
            End Get
        End Property

        ''' <summary>
        ''' How far the thumb's left edge can travel along the track, in pixels.
        ''' </summary>
        Private ReadOnly Property Travel() As Integer
            Get
                Return Math.Max(1, Width - 2 * ArrowWidth - ThumbWidth)
            End Get
        End Property

        Private ReadOnly Property ThumbLeft() As Integer
            Get
                If _maximum <= _minimum Then Return ArrowWidth
                Return ArrowWidth + CInt((_value - _minimum) / (_maximum - _minimum) * Travel)
            End Get
        End Property

        ''' <summary>
        ''' The value whose thumb has its left edge at x.
        ''' </summary>
        Private Function ValueAt(ByVal x As Integer) As Double
            Return Clamp(_minimum + (x - ArrowWidth) / CDbl(Travel) * (_maximum - _minimum))
        End Function

        Private Sub StepBy(ByVal change As Double)
            _value = Clamp(_value + change)
            Invalidate()
            RaiseEvent Scroll(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            Dim thumb As Integer = ThumbLeft
            If e.X < ArrowWidth Then
                StepBy(-SmallChange)
            ElseIf e.X >= Width - ArrowWidth Then
                StepBy(SmallChange)
            ElseIf e.X < thumb Then
                StepBy(-LargeChange)
            ElseIf e.X >= thumb + ThumbWidth Then
                StepBy(LargeChange)
            Else
                _dragging = True
                _grabOffset = e.X - thumb
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            CursorPosition = e.X
            CursorValue = ValueAt(e.X - ThumbWidth \ 2)
            If _dragging Then
                _value = ValueAt(e.X - _grabOffset)
                Invalidate()
                RaiseEvent Scroll(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button <> MouseButtons.Left Then Return
            _dragging = False
            RaiseEvent EndScroll(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(SystemColors.ControlLight)
            Dim arrow As Integer = ArrowWidth
            ControlPaint.DrawScrollButton(g, New Rectangle(0, 0, arrow, Height), ScrollButton.Left, ButtonState.Normal)
            ControlPaint.DrawScrollButton(g, New Rectangle(Width - arrow, 0, arrow, Height), ScrollButton.Right, ButtonState.Normal)
            ControlPaint.DrawButton(g, New Rectangle(ThumbLeft, 0, ThumbWidth, Height), ButtonState.Normal)
        End Sub
    End Class

End Namespace
